Option Strict Off
Option Explicit On

Partial Public Class InsContractsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_inscontractDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_inscontractRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcisa_inscontractRow() As lanlafen_inscontractRow
            Return CType(Me.NewRow,lanlafen_inscontractRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_inscontractRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_inscontractRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.lanlafen_inscontractRowChangedEvent) Is Nothing) Then
                RaiseEvent lanlafen_inscontractRowChanged(Me, New lanlafen_inscontractRowChangeEvent(CType(e.Row,lanlafen_inscontractRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.lanlafen_inscontractRowChangingEvent) Is Nothing) Then
                RaiseEvent lanlafen_inscontractRowChanging(Me, New lanlafen_inscontractRowChangeEvent(CType(e.Row,lanlafen_inscontractRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.lanlafen_inscontractRowDeletedEvent) Is Nothing) Then
                RaiseEvent lanlafen_inscontractRowDeleted(Me, New lanlafen_inscontractRowChangeEvent(CType(e.Row,lanlafen_inscontractRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.lanlafen_inscontractRowDeletingEvent) Is Nothing) Then
                RaiseEvent lanlafen_inscontractRowDeleting(Me, New lanlafen_inscontractRowChangeEvent(CType(e.Row,lanlafen_inscontractRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecisa_inscontractRow(ByVal row As lanlafen_inscontractRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As InsContractsDataSet = New InsContractsDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "lanlafen_inscontractDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class lanlafen_inscontractRow
        Inherits Global.System.Data.DataRow
        
        Private tablecisa_inscontract As lanlafen_inscontractDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecisa_inscontract = CType(Me.Table,lanlafen_inscontractDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idinscontract() As Integer
            Get
                Return CType(Me(Me.tablecisa_inscontract.idinscontractColumn),Integer)
            End Get
            Set
                Me(Me.tablecisa_inscontract.idinscontractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecordType() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.RecordTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecordType' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.RecordTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProviderCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.ProviderCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProviderCode' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.ProviderCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BranchCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.BranchCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BranchCode' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.BranchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContractRefDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.ContractRefDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContractRefDate' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.ContractRefDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProvSubjectNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.ProvSubjectNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvSubjectNo' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.ProvSubjectNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcirole() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idciroleColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcirole' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idciroleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProvContractNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.ProvContractNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProvContractNo' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.ProvContractNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idinstallmentcontracttype() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idinstallmentcontracttypeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idinstallmentcontracttype' in table 'lanlafen_inscontract' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idinstallmentcontracttypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcontractphase() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idcontractphaseColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcontractphase' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idcontractphaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcicontractstatus() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idcicontractstatusColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcicontractstatus' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idcicontractstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcurrency() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idcurrencyColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcurrency' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idcurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idorigcurrency() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idorigcurrencyColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idorigcurrency' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idorigcurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContractStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.ContractStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContractStartDate' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.ContractStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContractRequestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.ContractRequestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContractRequestDate' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.ContractRequestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContractEndPlannedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.ContractEndPlannedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContractEndPlannedDate' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.ContractEndPlannedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContractEndActualDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.ContractEndActualDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContractEndActualDate' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.ContractEndActualDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastPaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LastPaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastPaymentDate' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LastPaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcireorgcredit() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idcireorgcreditColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcireorgcredit' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idcireorgcreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idyesnoBoardResFlag() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idyesnoBoardResFlagColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idyesnoBoardResFlag' in table 'lanlafen_inscontract' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idyesnoBoardResFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FinancedAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.FinancedAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinancedAmount' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.FinancedAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InstallmentsNumber() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.InstallmentsNumberColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstallmentsNumber' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.InstallmentsNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idtxntype() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idtxntypeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idtxntype' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idtxntypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcreditpurpose() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idcreditpurposeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcreditpurpose' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idcreditpurposeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idpaymentperiodicity() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idpaymentperiodicityColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idpaymentperiodicity' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idpaymentperiodicityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idpaymentmethod() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idpaymentmethodColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idpaymentmethod' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idpaymentmethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonthlyPaymentAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.MonthlyPaymentAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonthlyPaymentAmount' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.MonthlyPaymentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstPaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.FirstPaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstPaymentDate' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.FirstPaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastPaymentAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LastPaymentAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastPaymentAmount' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LastPaymentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NextPaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.NextPaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NextPaymentDate' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.NextPaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NextPaymentAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.NextPaymentAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NextPaymentAmount' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.NextPaymentAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutstandingPaymentsNumber() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.OutstandingPaymentsNumberColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutstandingPaymentsNumber' in table 'lanlafen_inscontract' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.OutstandingPaymentsNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutstandingBalance() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.OutstandingBalanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutstandingBalance' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.OutstandingBalanceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
