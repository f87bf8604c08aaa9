Option Strict Off
Option Explicit On

Namespace WelnetoLoansDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class loanTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter
        
        Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
        
        Private _transaction As Global.MySql.Data.MySqlClient.MySqlTransaction
        
        Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "loan"
            tableMapping.ColumnMappings.Add("idloan", "idloan")
            tableMapping.ColumnMappings.Add("idproject", "idproject")
            tableMapping.ColumnMappings.Add("iddoc_num", "iddoc_num")
            tableMapping.ColumnMappings.Add("doc_date", "doc_date")
            tableMapping.ColumnMappings.Add("idgl4", "idgl4")
            tableMapping.ColumnMappings.Add("idclient", "idclient")
            tableMapping.ColumnMappings.Add("idusers", "idusers")
            tableMapping.ColumnMappings.Add("idloan_charges_type", "idloan_charges_type")
            tableMapping.ColumnMappings.Add("loan_amount", "loan_amount")
            tableMapping.ColumnMappings.Add("interest_rate", "interest_rate")
            tableMapping.ColumnMappings.Add("service_rate", "service_rate")
            tableMapping.ColumnMappings.Add("amortization", "amortization")
            tableMapping.ColumnMappings.Add("numberpayment", "numberpayment")
            tableMapping.ColumnMappings.Add("idmodepayment", "idmodepayment")
            tableMapping.ColumnMappings.Add("principal", "principal")
            tableMapping.ColumnMappings.Add("interest", "interest")
            tableMapping.ColumnMappings.Add("service_fee", "service_fee")
            tableMapping.ColumnMappings.Add("service_amortize", "service_amortize")
            tableMapping.ColumnMappings.Add("terms", "terms")
            tableMapping.ColumnMappings.Add("date_granted", "date_granted")
            tableMapping.ColumnMappings.Add("first_paydate", "first_paydate")
            tableMapping.ColumnMappings.Add("maturity", "maturity")
            tableMapping.ColumnMappings.Add("notes", "notes")
            tableMapping.ColumnMappings.Add("released", "released")
            tableMapping.ColumnMappings.Add("restructured", "restructured")
            tableMapping.ColumnMappings.Add("litigation", "litigation")
            tableMapping.ColumnMappings.Add("closed", "closed")
            tableMapping.ColumnMappings.Add("diminishing", "diminishing")
            tableMapping.ColumnMappings.Add("addon", "addon")
            tableMapping.ColumnMappings.Add("deducted", "deducted")
            tableMapping.ColumnMappings.Add("posted", "posted")
            tableMapping.ColumnMappings.Add("cancelled", "cancelled")
            tableMapping.ColumnMappings.Add("last_update", "last_update")
            tableMapping.ColumnMappings.Add("date_created", "date_created")
            tableMapping.ColumnMappings.Add("loan_status", "loan_status")
            tableMapping.ColumnMappings.Add("loan_balance", "loan_balance")
            tableMapping.ColumnMappings.Add("interest_forward", "interest_forward")
            tableMapping.ColumnMappings.Add("service_forward", "service_forward")
            tableMapping.ColumnMappings.Add("declining", "declining")
            tableMapping.ColumnMappings.Add("payroll", "payroll")
            tableMapping.ColumnMappings.Add("total_loan_amount", "total_loan_amount")
            tableMapping.ColumnMappings.Add("salary", "salary")
            tableMapping.ColumnMappings.Add("payslip_deduction", "payslip_deduction")
            tableMapping.ColumnMappings.Add("service_add_on", "service_add_on")
            tableMapping.ColumnMappings.Add("service_amount", "service_amount")
            tableMapping.ColumnMappings.Add("idtran", "idtran")
            tableMapping.ColumnMappings.Add("share_amort", "share_amort")
            tableMapping.ColumnMappings.Add("savings_amort", "savings_amort")
            tableMapping.ColumnMappings.Add("DocNumber", "DocNumber")
            tableMapping.ColumnMappings.Add("GLAccountCode", "GLAccountCode")
            tableMapping.ColumnMappings.Add("GLAccountSName", "GLAccountSName")
            tableMapping.ColumnMappings.Add("ClientCode", "ClientCode")
            tableMapping.ColumnMappings.Add("ClientName", "ClientName")
            tableMapping.ColumnMappings.Add("ModeOfPayment", "ModeOfPayment")
            tableMapping.ColumnMappings.Add("LoanBalanceComp", "LoanBalanceComp")
            tableMapping.ColumnMappings.Add("AmortCountComp", "AmortCountComp")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = Global.SelroZo.My.MySettings.Default.citrussldbConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(0) {}
            Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT loan.idloan, loan.idproject, loan.iddoc_num, loan.doc_date, loan.idgl4, l"& _ 
                "oan.idclient, loan.idusers, loan.idloan_charges_type, loan.loan_amount, loan.int"& _ 
                "erest_rate, loan.service_rate, loan.amortization, loan.numberpayment, loan.idmod"& _ 
                "epayment, loan.principal, loan.interest, loan.service_fee, loan.service_amortize"& _ 
                ", loan.terms, loan.date_granted, loan.first_paydate, loan.maturity, loan.notes, "& _ 
                "loan.released, loan.restructured, loan.litigation, loan.closed, loan.diminishing"& _ 
                ", loan.addon, loan.deducted, loan.posted, loan.cancelled, loan.last_update, loan"& _ 
                ".date_created, loan.loan_status, loan.loan_balance, loan.interest_forward, loan."& _ 
                "service_forward, loan.declining, loan.payroll, loan.total_loan_amount, loan.sala"& _ 
                "ry, loan.payslip_deduction, loan.service_add_on, loan.service_amount, loan.idtra"& _ 
                "n, loan.share_amort, loan.savings_amort, doc_num.doc_number AS DocNumber, gl4.gl"& _ 
                "4_code AS GLAccountCode, gl4.short_name AS GLAccountSName, client.client_code AS"& _ 
                " ClientCode, client.account_name AS ClientName, modepayment.modepayment AS ModeO"& _ 
                "fPayment, (SELECT SUM(trandet.debit) - SUM(trandet.credit) FROM trandet INNER JO"& _ 
                "IN trandet_loan ON trandet.idtrandet = trandet_loan.idtrandet INNER JOIN tran ON"& _ 
                " trandet.idtran = tran.idtran WHERE trandet_loan.idloan = loan.idloan AND trande"& _ 
                "t.idgl4 = loan.idgl4 AND tran.posted AND NOT tran.cancelled) AS LoanBalanceComp,"& _ 
                " (SELECT COUNT(*) FROM amort WHERE amort.idloan = loan.idloan) AS AmortCountComp"& _ 
                " FROM loan LEFT OUTER JOIN doc_num ON loan.iddoc_num = doc_num.iddoc_num LEFT OU"& _ 
                "TER JOIN gl4 ON loan.idgl4 = gl4.idgl4 LEFT OUTER JOIN client ON loan.idclient ="& _ 
                " client.idclient LEFT OUTER JOIN modepayment ON loan.idmodepayment = modepayment"& _ 
                ".idmodepayment WHERE (loan.posted = 1) AND (loan.cancelled = 0) AND (loan.releas"& _ 
                "ed = 1)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WelnetoLoansDataSet.loanDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
