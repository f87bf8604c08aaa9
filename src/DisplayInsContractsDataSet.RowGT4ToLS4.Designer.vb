Option Strict Off
Option Explicit On

Partial Public Class DisplayInsContractsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_inscontractRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4ProvGuaranteeNo() As String
            Get
                If (Me.IsGT4ProvGuaranteeNoNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT4ProvGuaranteeNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4ProvGuaranteeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4ProvSubjectNoGuarantor() As String
            Get
                If (Me.IsGT4ProvSubjectNoGuarantorNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT4ProvSubjectNoGuarantorColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4ProvSubjectNoGuarantorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4GuarantorName() As String
            Get
                If (Me.IsGT4GuarantorNameNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT4GuarantorNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4GuarantorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4GuaranteedAmount() As String
            Get
                If (Me.IsGT4GuaranteedAmountNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT4GuaranteedAmountColumn),String)
                End If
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4idcurrencyGuarantee' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4ValidityStartDate' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4ValidityEndDate' in table 'lanlafen_inscontract' is DBNull."& _ 
                            "", e)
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
                If (Me.IsGT4AssetCodeNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT4AssetCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4AssetCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4AssetDescription() As String
            Get
                If (Me.IsGT4AssetDescriptionNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT4AssetDescriptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4AssetDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4AssetLocation() As String
            Get
                If (Me.IsGT4AssetLocationNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT4AssetLocationColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4AssetLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4AssetAppraisedValue() As String
            Get
                If (Me.IsGT4AssetAppraisedValueNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT4AssetAppraisedValueColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4AssetAppraisedValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT4AssetRegistryExtLink() As String
            Get
                If (Me.IsGT4AssetRegistryExtLinkNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT4AssetRegistryExtLinkColumn),String)
                End If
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT4idgteecustomertype' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT4idgteecustomertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5ProvGuaranteeNo() As String
            Get
                If (Me.IsGT5ProvGuaranteeNoNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT5ProvGuaranteeNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5ProvGuaranteeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5ProvSubjectNoGuarantor() As String
            Get
                If (Me.IsGT5ProvSubjectNoGuarantorNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT5ProvSubjectNoGuarantorColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5ProvSubjectNoGuarantorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5GuarantorName() As String
            Get
                If (Me.IsGT5GuarantorNameNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT5GuarantorNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5GuarantorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5GuaranteedAmount() As String
            Get
                If (Me.IsGT5GuaranteedAmountNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT5GuaranteedAmountColumn),String)
                End If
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5idcurrencyGuarantee' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5ValidityStartDate' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5ValidityEndDate' in table 'lanlafen_inscontract' is DBNull."& _ 
                            "", e)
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
                If (Me.IsGT5AssetCodeNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT5AssetCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5AssetCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5AssetDescription() As String
            Get
                If (Me.IsGT5AssetDescriptionNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT5AssetDescriptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5AssetDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5AssetLocation() As String
            Get
                If (Me.IsGT5AssetLocationNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT5AssetLocationColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5AssetLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5AssetAppraisedValue() As String
            Get
                If (Me.IsGT5AssetAppraisedValueNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT5AssetAppraisedValueColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5AssetAppraisedValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT5AssetRegistryExtLink() As String
            Get
                If (Me.IsGT5AssetRegistryExtLinkNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT5AssetRegistryExtLinkColumn),String)
                End If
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT5idgteecustomertype' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT5idgteecustomertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6ProvGuaranteeNo() As String
            Get
                If (Me.IsGT6ProvGuaranteeNoNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT6ProvGuaranteeNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6ProvGuaranteeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6ProvSubjectNoGuarantor() As String
            Get
                If (Me.IsGT6ProvSubjectNoGuarantorNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT6ProvSubjectNoGuarantorColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6ProvSubjectNoGuarantorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6GuarantorName() As String
            Get
                If (Me.IsGT6GuarantorNameNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT6GuarantorNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6GuarantorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6GuaranteedAmount() As String
            Get
                If (Me.IsGT6GuaranteedAmountNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT6GuaranteedAmountColumn),String)
                End If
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6idcurrencyGuarantee' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6ValidityStartDate' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6ValidityEndDate' in table 'lanlafen_inscontract' is DBNull."& _ 
                            "", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6idguaranteestype' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6idguaranteestypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6AssetCode() As String
            Get
                If (Me.IsGT6AssetCodeNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT6AssetCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6AssetCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6AssetDescription() As String
            Get
                If (Me.IsGT6AssetDescriptionNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT6AssetDescriptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6AssetDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6AssetLocation() As String
            Get
                If (Me.IsGT6AssetLocationNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT6AssetLocationColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6AssetLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6AssetAppraisedValue() As String
            Get
                If (Me.IsGT6AssetAppraisedValueNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT6AssetAppraisedValueColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6AssetAppraisedValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6AssetRegistryExtLink() As String
            Get
                If (Me.IsGT6AssetRegistryExtLinkNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GT6AssetRegistryExtLinkColumn),String)
                End If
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6idgteecustomertype' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6idgteecustomertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS1ProvSubjectNoLink() As String
            Get
                If (Me.IsLS1ProvSubjectNoLinkNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LS1ProvSubjectNoLinkColumn),String)
                End If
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS1idciroleSubject' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS1idciroleSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS1NameLinkSubject() As String
            Get
                If (Me.IsLS1NameLinkSubjectNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LS1NameLinkSubjectColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS1NameLinkSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS2ProvSubjectNoLink() As String
            Get
                If (Me.IsLS2ProvSubjectNoLinkNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LS2ProvSubjectNoLinkColumn),String)
                End If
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS2idciroleSubject' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS2idciroleSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS2NameLinkSubject() As String
            Get
                If (Me.IsLS2NameLinkSubjectNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LS2NameLinkSubjectColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS2NameLinkSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS3ProvSubjectNoLink() As String
            Get
                If (Me.IsLS3ProvSubjectNoLinkNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LS3ProvSubjectNoLinkColumn),String)
                End If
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS3idciroleSubject' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS3idciroleSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS3NameLinkSubject() As String
            Get
                If (Me.IsLS3NameLinkSubjectNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LS3NameLinkSubjectColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS3NameLinkSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS4ProvSubjectNoLink() As String
            Get
                If (Me.IsLS4ProvSubjectNoLinkNull = true) Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LS4ProvSubjectNoLinkColumn),String)
                End If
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS4idciroleSubject' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS4idciroleSubjectColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
