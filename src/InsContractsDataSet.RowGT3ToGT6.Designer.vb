Option Strict Off
Option Explicit On

Partial Public Class InsContractsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_inscontractRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3idcurrencyGuarantee() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT3idcurrencyGuaranteeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3idcurrencyGuarantee' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3ValidityStartDate' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3ValidityEndDate' in table 'lanlafen_inscontract' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3idguaranteestype' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3idguaranteestypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3AssetCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT3AssetCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3AssetCode' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3AssetCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3AssetDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT3AssetDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3AssetDescription' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3AssetDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3AssetLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT3AssetLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3AssetLocation' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3AssetLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3AssetAppraisedValue() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT3AssetAppraisedValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3AssetAppraisedValue' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3AssetAppraisedValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3AssetRegistryExtLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT3AssetRegistryExtLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3AssetRegistryExtLink' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3idgteecustomertype' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3idgteecustomertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4ProvGuaranteeNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT4ProvGuaranteeNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4ProvGuaranteeNo' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4ProvGuaranteeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4ProvSubjectNoGuarantor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT4ProvSubjectNoGuarantorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4ProvSubjectNoGuarantor' in table 'lanlafen_inscontract' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4ProvSubjectNoGuarantorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4GuarantorName() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT4GuarantorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4GuarantorName' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4GuarantorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4GuaranteedAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT4GuaranteedAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4GuaranteedAmount' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4GuaranteedAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4idcurrencyGuarantee() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT4idcurrencyGuaranteeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4idcurrencyGuarantee' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4idcurrencyGuaranteeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4ValidityStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT4ValidityStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4ValidityStartDate' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4ValidityStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4ValidityEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT4ValidityEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4ValidityEndDate' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4ValidityEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4idguaranteestype() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT4idguaranteestypeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4idguaranteestype' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4idguaranteestypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4AssetCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT4AssetCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4AssetCode' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4AssetCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4AssetDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT4AssetDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4AssetDescription' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4AssetDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4AssetLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT4AssetLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4AssetLocation' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4AssetLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4AssetAppraisedValue() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT4AssetAppraisedValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4AssetAppraisedValue' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4AssetAppraisedValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4AssetRegistryExtLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT4AssetRegistryExtLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4AssetRegistryExtLink' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4AssetRegistryExtLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4idgteecustomertype() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT4idgteecustomertypeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4idgteecustomertype' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4idgteecustomertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5ProvGuaranteeNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT5ProvGuaranteeNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5ProvGuaranteeNo' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5ProvGuaranteeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5ProvSubjectNoGuarantor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT5ProvSubjectNoGuarantorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5ProvSubjectNoGuarantor' in table 'lanlafen_inscontract' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5ProvSubjectNoGuarantorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5GuarantorName() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT5GuarantorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5GuarantorName' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5GuarantorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5GuaranteedAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT5GuaranteedAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5GuaranteedAmount' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5GuaranteedAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5idcurrencyGuarantee() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT5idcurrencyGuaranteeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5idcurrencyGuarantee' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5idcurrencyGuaranteeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5ValidityStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT5ValidityStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5ValidityStartDate' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5ValidityStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5ValidityEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT5ValidityEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5ValidityEndDate' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5ValidityEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5idguaranteestype() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT5idguaranteestypeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5idguaranteestype' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5idguaranteestypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5AssetCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT5AssetCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5AssetCode' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5AssetCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5AssetDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT5AssetDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5AssetDescription' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5AssetDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5AssetLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT5AssetLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5AssetLocation' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5AssetLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5AssetAppraisedValue() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT5AssetAppraisedValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5AssetAppraisedValue' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5AssetAppraisedValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5AssetRegistryExtLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT5AssetRegistryExtLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5AssetRegistryExtLink' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5AssetRegistryExtLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5idgteecustomertype() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT5idgteecustomertypeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5idgteecustomertype' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5idgteecustomertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6ProvGuaranteeNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT6ProvGuaranteeNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6ProvGuaranteeNo' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6ProvGuaranteeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6ProvSubjectNoGuarantor() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT6ProvSubjectNoGuarantorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6ProvSubjectNoGuarantor' in table 'lanlafen_inscontract' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6ProvSubjectNoGuarantorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6GuarantorName() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT6GuarantorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6GuarantorName' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6GuarantorNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
