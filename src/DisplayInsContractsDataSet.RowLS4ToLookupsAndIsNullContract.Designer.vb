Partial Public Class DisplayInsContractsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_inscontractRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS4NameLinkSubject() As String
            Get
                If Me.IsLS4NameLinkSubjectNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LS4NameLinkSubjectColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS4NameLinkSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS5ProvSubjectNoLink() As String
            Get
                If Me.IsLS5ProvSubjectNoLinkNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LS5ProvSubjectNoLinkColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS5ProvSubjectNoLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS5idciroleSubject() As UInt32
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS5idciroleSubjectColumn),UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS5idciroleSubject' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS5idciroleSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS5NameLinkSubject() As String
            Get
                If Me.IsLS5NameLinkSubjectNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LS5NameLinkSubjectColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS5NameLinkSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS6ProvSubjectNoLink() As String
            Get
                If Me.IsLS6ProvSubjectNoLinkNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LS6ProvSubjectNoLinkColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS6ProvSubjectNoLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS6idciroleSubject() As UInt32
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS6idciroleSubjectColumn),UInt32)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS6idciroleSubject' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS6idciroleSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS6NameLinkSubject() As String
            Get
                If Me.IsLS6NameLinkSubjectNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LS6NameLinkSubjectColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS6NameLinkSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_cirole() As String
            Get
                If Me.Isval_ciroleNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.val_ciroleColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.val_ciroleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_instcontype() As String
            Get
                If Me.Isval_instcontypeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.val_instcontypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.val_instcontypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_contractphase() As String
            Get
                If Me.Isval_contractphaseNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.val_contractphaseColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.val_contractphaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_cicontractstatus() As String
            Get
                If Me.Isval_cicontractstatusNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.val_cicontractstatusColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.val_cicontractstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrencyValue1() As String
            Get
                If Me.IsCurrencyValue1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.CurrencyValue1Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.CurrencyValue1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrencyValue2() As String
            Get
                If Me.IsCurrencyValue2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.CurrencyValue2Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.CurrencyValue2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_cireorgcredit() As String
            Get
                If Me.Isval_cireorgcreditNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.val_cireorgcreditColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.val_cireorgcreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_yesno() As String
            Get
                If Me.Isval_yesnoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.val_yesnoColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.val_yesnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_txntype() As String
            Get
                If Me.Isval_txntypeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.val_txntypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.val_txntypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_creditpurpose() As String
            Get
                If Me.Isval_creditpurposeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.val_creditpurposeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.val_creditpurposeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_paymentperiodicity() As String
            Get
                If Me.Isval_paymentperiodicityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.val_paymentperiodicityColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.val_paymentperiodicityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_paymentmethod() As String
            Get
                If Me.Isval_paymentmethodNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.val_paymentmethodColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.val_paymentmethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_overduedays() As String
            Get
                If Me.Isval_overduedaysNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.val_overduedaysColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.val_overduedaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_goodtype() As String
            Get
                If Me.Isval_goodtypeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.val_goodtypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.val_goodtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_newused() As String
            Get
                If Me.Isval_newusedNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.val_newusedColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.val_newusedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrencyValue3() As String
            Get
                If Me.IsCurrencyValue3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.CurrencyValue3Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.CurrencyValue3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GuaranteeType1() As String
            Get
                If Me.IsGuaranteeType1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GuaranteeType1Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GuaranteeType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GuaranteeCustType1() As String
            Get
                If Me.IsGuaranteeCustType1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GuaranteeCustType1Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GuaranteeCustType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrencyValue4() As String
            Get
                If Me.IsCurrencyValue4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.CurrencyValue4Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.CurrencyValue4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GuaranteeType2() As String
            Get
                If Me.IsGuaranteeType2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GuaranteeType2Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GuaranteeType2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GuaranteeCustType2() As String
            Get
                If Me.IsGuaranteeCustType2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GuaranteeCustType2Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GuaranteeCustType2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrencyValue5() As String
            Get
                If Me.IsCurrencyValue5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.CurrencyValue5Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.CurrencyValue5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GuaranteeType3() As String
            Get
                If Me.IsGuaranteeType3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GuaranteeType3Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GuaranteeType3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GuaranteeCustType3() As String
            Get
                If Me.IsGuaranteeCustType3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GuaranteeCustType3Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GuaranteeCustType3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrencyValue6() As String
            Get
                If Me.IsCurrencyValue6Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.CurrencyValue6Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.CurrencyValue6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GuaranteeType4() As String
            Get
                If Me.IsGuaranteeType4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GuaranteeType4Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GuaranteeType4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GuaranteeCustType4() As String
            Get
                If Me.IsGuaranteeCustType4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GuaranteeCustType4Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GuaranteeCustType4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrencyValue7() As String
            Get
                If Me.IsCurrencyValue7Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.CurrencyValue7Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.CurrencyValue7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GuaranteeType5() As String
            Get
                If Me.IsGuaranteeType5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GuaranteeType5Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GuaranteeType5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GuaranteeCustType5() As String
            Get
                If Me.IsGuaranteeCustType5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GuaranteeCustType5Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GuaranteeCustType5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrencyValue8() As String
            Get
                If Me.IsCurrencyValue8Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.CurrencyValue8Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.CurrencyValue8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GuaranteeType6() As String
            Get
                If Me.IsGuaranteeType6Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GuaranteeType6Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GuaranteeType6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GuaranteeCustType6() As String
            Get
                If Me.IsGuaranteeCustType6Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.GuaranteeCustType6Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.GuaranteeCustType6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkedSubjectRole1() As String
            Get
                If Me.IsLinkedSubjectRole1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LinkedSubjectRole1Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.LinkedSubjectRole1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkedSubjectRole2() As String
            Get
                If Me.IsLinkedSubjectRole2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LinkedSubjectRole2Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.LinkedSubjectRole2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkedSubjectRole3() As String
            Get
                If Me.IsLinkedSubjectRole3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LinkedSubjectRole3Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.LinkedSubjectRole3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkedSubjectRole4() As String
            Get
                If Me.IsLinkedSubjectRole4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LinkedSubjectRole4Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.LinkedSubjectRole4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkedSubjectRole5() As String
            Get
                If Me.IsLinkedSubjectRole5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LinkedSubjectRole5Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.LinkedSubjectRole5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkedSubjectRole6() As String
            Get
                If Me.IsLinkedSubjectRole6Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_inscontract.LinkedSubjectRole6Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_inscontract.LinkedSubjectRole6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidloanNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idloanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidloanNull()
            Me(Me.tablecisa_inscontract.idloanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidclientNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idclientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidclientNull()
            Me(Me.tablecisa_inscontract.idclientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_codeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.client_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_codeNull()
            Me(Me.tablecisa_inscontract.client_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isclient_nameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.client_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setclient_nameNull()
            Me(Me.tablecisa_inscontract.client_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isidgl4Null() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idgl4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setidgl4Null()
            Me(Me.tablecisa_inscontract.idgl4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isloan_gl4_codeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.loan_gl4_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setloan_gl4_codeNull()
            Me(Me.tablecisa_inscontract.loan_gl4_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isloan_short_nameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.loan_short_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setloan_short_nameNull()
            Me(Me.tablecisa_inscontract.loan_short_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcicontractstatusNull()
            Me(Me.tablecisa_inscontract.idcicontractstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcurrencyNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idcurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcurrencyNull()
            Me(Me.tablecisa_inscontract.idcurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidorigcurrencyNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idorigcurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidorigcurrencyNull()
            Me(Me.tablecisa_inscontract.idorigcurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContractStartDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.ContractStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContractStartDateNull()
            Me(Me.tablecisa_inscontract.ContractStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContractRequestDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.ContractRequestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContractRequestDateNull()
            Me(Me.tablecisa_inscontract.ContractRequestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContractEndPlannedDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.ContractEndPlannedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContractEndPlannedDateNull()
            Me(Me.tablecisa_inscontract.ContractEndPlannedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContractEndActualDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.ContractEndActualDateColumn)
        End Function
        
    End Class
    
End Class
