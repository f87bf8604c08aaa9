Partial Public Class DisplayIndividualDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_individualRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNationalityNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.CountryNationalityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryNationalityNull()
            Me(Me.tablecisa_individual.CountryNationalityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryAddress1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.CountryAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryAddress1Null()
            Me(Me.tablecisa_individual.CountryAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryAddress2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.CountryAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryAddress2Null()
            Me(Me.tablecisa_individual.CountryAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryID1IssueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.CountryID1IssueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryID1IssueNull()
            Me(Me.tablecisa_individual.CountryID1IssueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryID2IssueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.CountryID2IssueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryID2IssueNull()
            Me(Me.tablecisa_individual.CountryID2IssueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryID3IssueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.CountryID3IssueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryID3IssueNull()
            Me(Me.tablecisa_individual.CountryID3IssueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountrySoleTrader1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.CountrySoleTrader1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountrySoleTrader1Null()
            Me(Me.tablecisa_individual.CountrySoleTrader1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountrySoleTrader2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.CountrySoleTrader2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountrySoleTrader2Null()
            Me(Me.tablecisa_individual.CountrySoleTrader2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressType1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.AddressType1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressType1Null()
            Me(Me.tablecisa_individual.AddressType1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressType2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.AddressType2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressType2Null()
            Me(Me.tablecisa_individual.AddressType2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressTypeSoleTrader1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.AddressTypeSoleTrader1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressTypeSoleTrader1Null()
            Me(Me.tablecisa_individual.AddressTypeSoleTrader1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressTypeSoleTrader2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.AddressTypeSoleTrader2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressTypeSoleTrader2Null()
            Me(Me.tablecisa_individual.AddressTypeSoleTrader2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHOLTypeAddress1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.HOLTypeAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHOLTypeAddress1Null()
            Me(Me.tablecisa_individual.HOLTypeAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHOLTypeAddress2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.HOLTypeAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHOLTypeAddress2Null()
            Me(Me.tablecisa_individual.HOLTypeAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHOLTypeSoleTrader1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.HOLTypeSoleTrader1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHOLTypeSoleTrader1Null()
            Me(Me.tablecisa_individual.HOLTypeSoleTrader1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHOLTypeSoleTrader2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.HOLTypeSoleTrader2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHOLTypeSoleTrader2Null()
            Me(Me.tablecisa_individual.HOLTypeSoleTrader2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentType1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.IdentType1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdentType1Null()
            Me(Me.tablecisa_individual.IdentType1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentType2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.IdentType2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdentType2Null()
            Me(Me.tablecisa_individual.IdentType2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentType3Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.IdentType3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdentType3Null()
            Me(Me.tablecisa_individual.IdentType3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentTypeSoleTrader1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.IdentTypeSoleTrader1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdentTypeSoleTrader1Null()
            Me(Me.tablecisa_individual.IdentTypeSoleTrader1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentTypeSoleTrader2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.IdentTypeSoleTrader2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdentTypeSoleTrader2Null()
            Me(Me.tablecisa_individual.IdentTypeSoleTrader2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDType1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.IDType1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDType1Null()
            Me(Me.tablecisa_individual.IDType1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDType2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.IDType2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDType2Null()
            Me(Me.tablecisa_individual.IDType2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDType3Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.IDType3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDType3Null()
            Me(Me.tablecisa_individual.IDType3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactType1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ContactType1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactType1Null()
            Me(Me.tablecisa_individual.ContactType1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactType2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ContactType2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactType2Null()
            Me(Me.tablecisa_individual.ContactType2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactTypeSoleTrader1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ContactTypeSoleTrader1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactTypeSoleTrader1Null()
            Me(Me.tablecisa_individual.ContactTypeSoleTrader1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactTypeSoleTrader2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ContactTypeSoleTrader2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactTypeSoleTrader2Null()
            Me(Me.tablecisa_individual.ContactTypeSoleTrader2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class lanlafen_individualRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As lanlafen_individualRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As lanlafen_individualRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As lanlafen_individualRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub lanlafen_individualRowChangeEventHandler(ByVal sender As Object, ByVal e As lanlafen_individualRowChangeEvent)
End Class
