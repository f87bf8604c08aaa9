Option Strict Off
Option Explicit On

Partial Public Class InsContractsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_inscontractRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverduePaymentsNumber() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.OverduePaymentsNumberColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverduePaymentsNumber' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.OverduePaymentsNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverduePaymentsAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.OverduePaymentsAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverduePaymentsAmount' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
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
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GoodValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoodValue' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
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
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GoodBrandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoodBrand' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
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
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.RegistrationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistrationNumber' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.RegistrationNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1ProvGuaranteeNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT1ProvGuaranteeNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1ProvGuaranteeNo' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1ProvGuaranteeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1ProvSubjectNoGuarantor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT1ProvSubjectNoGuarantorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1ProvSubjectNoGuarantor' in table 'lanlafen_inscontract' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1ProvSubjectNoGuarantorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1GuarantorName() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT1GuarantorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1GuarantorName' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1GuarantorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1GuaranteedAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT1GuaranteedAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1GuaranteedAmount' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1idcurrencyGuarantee' in table 'lanlafen_inscontract' is DBNull."& _ 
                            "", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1ValidityStartDate' in table 'lanlafen_inscontract' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1ValidityEndDate' in table 'lanlafen_inscontract' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1idguaranteestype' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1idguaranteestypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1AssetCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT1AssetCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1AssetCode' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1AssetCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1AssetDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT1AssetDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1AssetDescription' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1AssetDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1AssetLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT1AssetLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1AssetLocation' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1AssetLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1AssetAppraisedValue() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT1AssetAppraisedValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1AssetAppraisedValue' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1AssetAppraisedValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1AssetRegistryExtLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT1AssetRegistryExtLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1AssetRegistryExtLink' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1idgteecustomertype' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1idgteecustomertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2ProvGuaranteeNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT2ProvGuaranteeNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2ProvGuaranteeNo' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2ProvGuaranteeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2ProvSubjectNoGuarantor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT2ProvSubjectNoGuarantorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2ProvSubjectNoGuarantor' in table 'lanlafen_inscontract' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2ProvSubjectNoGuarantorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2GuarantorName() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT2GuarantorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2GuarantorName' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2GuarantorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2GuaranteedAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT2GuaranteedAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2GuaranteedAmount' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2idcurrencyGuarantee' in table 'lanlafen_inscontract' is DBNull."& _ 
                            "", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2ValidityStartDate' in table 'lanlafen_inscontract' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2ValidityEndDate' in table 'lanlafen_inscontract' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2idguaranteestype' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2idguaranteestypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2AssetCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT2AssetCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2AssetCode' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2AssetCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2AssetDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT2AssetDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2AssetDescription' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2AssetDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2AssetLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT2AssetLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2AssetLocation' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2AssetLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2AssetAppraisedValue() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT2AssetAppraisedValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2AssetAppraisedValue' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2AssetAppraisedValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2AssetRegistryExtLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT2AssetRegistryExtLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2AssetRegistryExtLink' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2idgteecustomertype' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2idgteecustomertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3ProvGuaranteeNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT3ProvGuaranteeNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3ProvGuaranteeNo' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3ProvGuaranteeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3ProvSubjectNoGuarantor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT3ProvSubjectNoGuarantorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3ProvSubjectNoGuarantor' in table 'lanlafen_inscontract' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3ProvSubjectNoGuarantorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3GuarantorName() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT3GuarantorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3GuarantorName' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3GuarantorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3GuaranteedAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT3GuaranteedAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3GuaranteedAmount' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3GuaranteedAmountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
