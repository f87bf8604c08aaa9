Namespace WelnetoClientsDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class clientTableAdapter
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
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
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
        Friend Property Transaction() As Global.MySql.Data.MySqlClient.MySqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
            tableMapping.DataSetTable = "client"
            tableMapping.ColumnMappings.Add("idclient", "idclient")
            tableMapping.ColumnMappings.Add("idproject", "idproject")
            tableMapping.ColumnMappings.Add("client_code", "client_code")
            tableMapping.ColumnMappings.Add("account_name", "account_name")
            tableMapping.ColumnMappings.Add("client_category", "client_category")
            tableMapping.ColumnMappings.Add("head_account", "head_account")
            tableMapping.ColumnMappings.Add("employee_id", "employee_id")
            tableMapping.ColumnMappings.Add("atm_number", "atm_number")
            tableMapping.ColumnMappings.Add("lastname", "lastname")
            tableMapping.ColumnMappings.Add("firstname", "firstname")
            tableMapping.ColumnMappings.Add("midname", "midname")
            tableMapping.ColumnMappings.Add("birthdate", "birthdate")
            tableMapping.ColumnMappings.Add("gender", "gender")
            tableMapping.ColumnMappings.Add("civilstatus", "civilstatus")
            tableMapping.ColumnMappings.Add("spousename", "spousename")
            tableMapping.ColumnMappings.Add("education", "education")
            tableMapping.ColumnMappings.Add("occupation", "occupation")
            tableMapping.ColumnMappings.Add("street", "street")
            tableMapping.ColumnMappings.Add("town", "town")
            tableMapping.ColumnMappings.Add("city", "city")
            tableMapping.ColumnMappings.Add("country", "country")
            tableMapping.ColumnMappings.Add("zipcode", "zipcode")
            tableMapping.ColumnMappings.Add("businessname", "businessname")
            tableMapping.ColumnMappings.Add("businesstype", "businesstype")
            tableMapping.ColumnMappings.Add("businessstreet", "businessstreet")
            tableMapping.ColumnMappings.Add("businesstown", "businesstown")
            tableMapping.ColumnMappings.Add("businesscity", "businesscity")
            tableMapping.ColumnMappings.Add("businesscountry", "businesscountry")
            tableMapping.ColumnMappings.Add("businesszipcode", "businesszipcode")
            tableMapping.ColumnMappings.Add("businesstelephone", "businesstelephone")
            tableMapping.ColumnMappings.Add("businessfax", "businessfax")
            tableMapping.ColumnMappings.Add("telephonehome", "telephonehome")
            tableMapping.ColumnMappings.Add("mobilephone", "mobilephone")
            tableMapping.ColumnMappings.Add("email", "email")
            tableMapping.ColumnMappings.Add("withvehicle", "withvehicle")
            tableMapping.ColumnMappings.Add("exclude", "exclude")
            tableMapping.ColumnMappings.Add("idgroup_area", "idgroup_area")
            tableMapping.ColumnMappings.Add("idcluster", "idcluster")
            tableMapping.ColumnMappings.Add("idrank", "idrank")
            tableMapping.ColumnMappings.Add("idusers", "idusers")
            tableMapping.ColumnMappings.Add("membership", "membership")
            tableMapping.ColumnMappings.Add("closed", "closed")
            tableMapping.ColumnMappings.Add("date_created", "date_created")
            tableMapping.ColumnMappings.Add("last_update", "last_update")
            tableMapping.ColumnMappings.Add("idclient_category", "idclient_category")
            tableMapping.ColumnMappings.Add("idcivil_status", "idcivil_status")
            tableMapping.ColumnMappings.Add("idgender", "idgender")
            tableMapping.ColumnMappings.Add("supplier", "supplier")
            tableMapping.ColumnMappings.Add("idclient_type", "idclient_type")
            tableMapping.ColumnMappings.Add("idclient_branch", "idclient_branch")
            tableMapping.ColumnMappings.Add("incase_name", "incase_name")
            tableMapping.ColumnMappings.Add("incase_address", "incase_address")
            tableMapping.ColumnMappings.Add("incase_telephone", "incase_telephone")
            tableMapping.ColumnMappings.Add("incase_relation", "incase_relation")
            tableMapping.ColumnMappings.Add("idno_tin", "idno_tin")
            tableMapping.ColumnMappings.Add("idno_sss", "idno_sss")
            tableMapping.ColumnMappings.Add("idno_passport", "idno_passport")
            tableMapping.ColumnMappings.Add("in_good_standing", "in_good_standing")
            tableMapping.ColumnMappings.Add("voting_right", "voting_right")
            tableMapping.ColumnMappings.Add("idbank_branch", "idbank_branch")
            tableMapping.ColumnMappings.Add("damayan_member", "damayan_member")
            tableMapping.ColumnMappings.Add("subscribed_capital", "subscribed_capital")
            tableMapping.ColumnMappings.Add("password", "password")
            tableMapping.ColumnMappings.Add("date_closed", "date_closed")
            tableMapping.ColumnMappings.Add("date_change_status", "date_change_status")
            tableMapping.ColumnMappings.Add("idcollector", "idcollector")
            tableMapping.ColumnMappings.Add("ClientCategoryName", "ClientCategoryName")
            tableMapping.ColumnMappings.Add("CivilStatusName", "CivilStatusName")
            tableMapping.ColumnMappings.Add("GenderName", "GenderName")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = Global.SelroZo.My.MySettings.Default.citrussldbConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(3) {}
            Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            CType(Me._commandCollection(0),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = Me.Connection
            CType(Me._commandCollection(0),Global.MySql.Data.MySqlClient.MySqlCommand).CommandText = "SELECT        client.idclient, client.idproject, client.client_code, client.account_"& _ 
                "name, client.client_category, client.head_account, client.employee_id, client.atm"& _ 
                "_number, client.lastname, client.firstname, client.midname, client.birthdate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.gender, client.civilstatus, client.spousename, cl"& _ 
                "ient.education, client.occupation, client.street, client.town, client.city, clien"& _ 
                "t.country, client.zipcode, client.businessname, client.businesstype, client.busi"& _ 
                "nessstreet, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.businesstown, client.businesscity, client.busine"& _ 
                "sscountry, client.businesszipcode, client.businesstelephone, client.businessfax, "& _ 
                "client.telephonehome, client.mobilephone, client.email, client.withvehicle, clie"& _ 
                "nt.exclude, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.idgroup_area, client.idcluster, client.idrank, client.i"& _ 
                "dusers, client.membership, client.closed, client.date_created, client.last_updat"& _ 
                "e, client.idclient_category, client.idcivil_status, client.idgender, client.supp"& _ 
                "lier, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.idclient_type, client.idclient_branch, client.incase_na"& _ 
                "me, client.incase_address, client.incase_telephone, client.incase_relation, clie"& _ 
                "nt.idno_tin, client.idno_sss, client.idno_passport, client.in_good_standing, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                       client.voting_right, client.idbank_branch, client.dama"& _ 
                "yan_member, client.subscribed_capital, client.password, client.date_closed, clie"& _ 
                "nt.date_change_status, client.idcollector, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client_cate"& _ 
                "gory.client_category AS ClientCategoryName, civil_status.civil_status AS CivilSta"& _ 
                "tusName, gender.gender AS GenderName"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            client LEFT OU"& _ 
                "TER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         gender ON client.idgender = gender.idgend"& _ 
                "er LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         civil_status ON client.idcivil_status"& _ 
                " = civil_status.idcivil_status LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client"& _ 
                "_category ON client.idclient_category = client_category.idclient_category"
            CType(Me._commandCollection(0),Global.MySql.Data.MySqlClient.MySqlCommand).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            CType(Me._commandCollection(1),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = Me.Connection
            CType(Me._commandCollection(1),Global.MySql.Data.MySqlClient.MySqlCommand).CommandText = "SELECT        client.idclient, client.idproject, client.client_code, client.account_"& _ 
                "name, client.client_category, client.head_account, client.employee_id, client.atm"& _ 
                "_number, client.lastname, client.firstname, client.midname, client.birthdate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.gender, client.civilstatus, client.spousename, cl"& _ 
                "ient.education, client.occupation, client.street, client.town, client.city, clien"& _ 
                "t.country, client.zipcode, client.businessname, client.businesstype, client.busi"& _ 
                "nessstreet, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.businesstown, client.businesscity, client.busine"& _ 
                "sscountry, client.businesszipcode, client.businesstelephone, client.businessfax, "& _ 
                "client.telephonehome, client.mobilephone, client.email, client.withvehicle, clie"& _ 
                "nt.exclude, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.idgroup_area, client.idcluster, client.idrank, client.i"& _ 
                "dusers, client.membership, client.closed, client.date_created, client.last_updat"& _ 
                "e, client.idclient_category, client.idcivil_status, client.idgender, client.supp"& _ 
                "lier, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.idclient_type, client.idclient_branch, client.incase_na"& _ 
                "me, client.incase_address, client.incase_telephone, client.incase_relation, clie"& _ 
                "nt.idno_tin, client.idno_sss, client.idno_passport, client.in_good_standing, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                       client.voting_right, client.idbank_branch, client.dama"& _ 
                "yan_member, client.subscribed_capital, client.password, client.date_closed, clie"& _ 
                "nt.date_change_status, client.idcollector, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client_cate"& _ 
                "gory.client_category AS ClientCategoryName, civil_status.civil_status AS CivilSta"& _ 
                "tusName, gender.gender AS GenderName"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            client LEFT OU"& _ 
                "TER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         gender ON client.idgender = gender.idgend"& _ 
                "er LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         civil_status ON client.idcivil_status"& _ 
                " = civil_status.idcivil_status LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client"& _ 
                "_category ON client.idclient_category = client_category.idclient_category"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE      "& _ 
                "client.closed = 0"
            CType(Me._commandCollection(1),Global.MySql.Data.MySqlClient.MySqlCommand).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            CType(Me._commandCollection(2),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = Me.Connection
            CType(Me._commandCollection(2),Global.MySql.Data.MySqlClient.MySqlCommand).CommandText = "SELECT DISTINCT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.idclient, client.idp"& _ 
                "roject, client.client_code, client.account_name, client.client_category, client."& _ 
                "head_account, client.employee_id, client.atm_number, client.lastname, client.firs"& _ 
                "tname, client.midname, client.birthdate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.gender, client.civilst"& _ 
                "atus, client.spousename, client.education, client.occupation, client.street, clie"& _ 
                "nt.town, client.city, client.country, client.zipcode, client.businessname, client"& _ 
                ".businesstype, client.businessstreet, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.businesstown, "& _ 
                "client.businesscity, client.businesscountry, client.businesszipcode, client.busin"& _ 
                "esstelephone, client.businessfax, client.telephonehome, client.mobilephone, clien"& _ 
                "t.email, client.withvehicle, client.exclude, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.idg"& _ 
                "roup_area, client.idcluster, client.idrank, client.idusers, client.membership, cl"& _ 
                "ient.closed, client.date_created, client.last_update, client.idclient_category, "& _ 
                "client.idcivil_status, client.idgender, client.supplier, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.idc"& _ 
                "lient_type, client.idclient_branch, client.incase_name, client.incase_address, c"& _ 
                "lient.incase_telephone, client.incase_relation, client.idno_tin, client.idno_sss"& _ 
                ", client.idno_passport, client.in_good_standing, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.v"& _ 
                "oting_right, client.idbank_branch, client.damayan_member, client.subscribed_capi"& _ 
                "tal, client.password, client.date_closed, client.date_change_status, client.idco"& _ 
                "llector, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client_category.client_category AS ClientCategoryName"& _ 
                ", civil_status.civil_status AS CivilStatusName, gender.gender AS GenderName, loa"& _ 
                "n.closed AS Expr1, loan.posted, loan.cancelled, loan.released"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     "& _ 
                "       client INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         loan ON client.idclient = loan.idc"& _ 
                "lient LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         gender ON client.idgender = gender.id"& _ 
                "gender LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         civil_status ON client.idcivil_status"& _ 
                " = civil_status.idcivil_status LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client"& _ 
                "_category ON client.idclient_category = client_category.idclient_category"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "       (loan.closed = 0) AND (loan.posted = 1) AND (loan.cancelled = 0) AND (loan"& _ 
                ".released = 1) AND (client.closed = 0)"
            CType(Me._commandCollection(2),Global.MySql.Data.MySqlClient.MySqlCommand).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            CType(Me._commandCollection(3),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = Me.Connection
            CType(Me._commandCollection(3),Global.MySql.Data.MySqlClient.MySqlCommand).CommandText = "SELECT DISTINCT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.idclient, client.idp"& _ 
                "roject, client.client_code, client.account_name, client.client_category, client."& _ 
                "head_account, client.employee_id, client.atm_number, client.lastname, client.firs"& _ 
                "tname, client.midname, client.birthdate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.gender, client.civilst"& _ 
                "atus, client.spousename, client.education, client.occupation, client.street, clie"& _ 
                "nt.town, client.city, client.country, client.zipcode, client.businessname, client"& _ 
                ".businesstype, client.businessstreet, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.businesstown, "& _ 
                "client.businesscity, client.businesscountry, client.businesszipcode, client.busin"& _ 
                "esstelephone, client.businessfax, client.telephonehome, client.mobilephone, clien"& _ 
                "t.email, client.withvehicle, client.exclude, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.idg"& _ 
                "roup_area, client.idcluster, client.idrank, client.idusers, client.membership, cl"& _ 
                "ient.closed, client.date_created, client.last_update, client.idclient_category, "& _ 
                "client.idcivil_status, client.idgender, client.supplier, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.idc"& _ 
                "lient_type, client.idclient_branch, client.incase_name, client.incase_address, c"& _ 
                "lient.incase_telephone, client.incase_relation, client.idno_tin, client.idno_sss"& _ 
                ", client.idno_passport, client.in_good_standing, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client.v"& _ 
                "oting_right, client.idbank_branch, client.damayan_member, client.subscribed_capi"& _ 
                "tal, client.password, client.date_closed, client.date_change_status, client.idco"& _ 
                "llector, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client_category.client_category AS ClientCategoryName"& _ 
                ", civil_status.civil_status AS CivilStatusName, gender.gender AS GenderName, loa"& _ 
                "n.closed AS Expr1, loan.posted, loan.cancelled, loan.released"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     "& _ 
                "       client INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         loan ON client.idclient = loan.idc"& _ 
                "lient LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         gender ON client.idgender = gender.id"& _ 
                "gender LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         civil_status ON client.idcivil_status"& _ 
                " = civil_status.idcivil_status LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         client"& _ 
                "_category ON client.idclient_category = client_category.idclient_category"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "       (loan.closed = 0) AND (loan.posted = 1) AND (loan.cancelled = 0) AND (loan"& _ 
                ".released = 1)"
            CType(Me._commandCollection(3),Global.MySql.Data.MySqlClient.MySqlCommand).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WelnetoClientsDataSet.clientDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As WelnetoClientsDataSet.clientDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As WelnetoClientsDataSet.clientDataTable = New WelnetoClientsDataSet.clientDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByActiveClientsOnly(ByVal dataTable As WelnetoClientsDataSet.clientDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByActiveClientsOnly() As WelnetoClientsDataSet.clientDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As WelnetoClientsDataSet.clientDataTable = New WelnetoClientsDataSet.clientDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByActiveWithLoansOnly(ByVal dataTable As WelnetoClientsDataSet.clientDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByActiveWithLoansOnly() As WelnetoClientsDataSet.clientDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As WelnetoClientsDataSet.clientDataTable = New WelnetoClientsDataSet.clientDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByClientsWithLoans(ByVal dataTable As WelnetoClientsDataSet.clientDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByClientsWithLoans() As WelnetoClientsDataSet.clientDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Dim dataTable As WelnetoClientsDataSet.clientDataTable = New WelnetoClientsDataSet.clientDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
