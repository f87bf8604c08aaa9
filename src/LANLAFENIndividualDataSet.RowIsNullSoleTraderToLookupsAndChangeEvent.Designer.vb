Partial Public Class LANLAFENIndividualDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_individualRow
        Inherits Global.System.Data.DataRow
        
        Private tablecisa_individual As lanlafen_individualDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTraderNameNull()
            Me(Me.tablecisa_individual.SoleTraderNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsidaddresstypeSoleTrade1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idaddresstypeSoleTrade1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetidaddresstypeSoleTrade1Null()
            Me(Me.tablecisa_individual.idaddresstypeSoleTrade1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader1FullAddressNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1FullAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader1FullAddressNull()
            Me(Me.tablecisa_individual.SoleTrader1FullAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader1StreetNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1StreetNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader1StreetNoNull()
            Me(Me.tablecisa_individual.SoleTrader1StreetNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader1PostalCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1PostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader1PostalCodeNull()
            Me(Me.tablecisa_individual.SoleTrader1PostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader1SubdivisionNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1SubdivisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader1SubdivisionNull()
            Me(Me.tablecisa_individual.SoleTrader1SubdivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader1BarangayNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1BarangayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader1BarangayNull()
            Me(Me.tablecisa_individual.SoleTrader1BarangayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader1CityNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader1CityNull()
            Me(Me.tablecisa_individual.SoleTrader1CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader1ProvinceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1ProvinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader1ProvinceNull()
            Me(Me.tablecisa_individual.SoleTrader1ProvinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsidcountrySoleTraderr1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcountrySoleTraderr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetidcountrySoleTraderr1Null()
            Me(Me.tablecisa_individual.idcountrySoleTraderr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsidHOLTypeSoleTrader1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idHOLTypeSoleTrader1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetidHOLTypeSoleTrader1Null()
            Me(Me.tablecisa_individual.idHOLTypeSoleTrader1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader1OccupiedSinceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1OccupiedSinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader1OccupiedSinceNull()
            Me(Me.tablecisa_individual.SoleTrader1OccupiedSinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsidaddresstypeSoleTrader2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idaddresstypeSoleTrader2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetidaddresstypeSoleTrader2Null()
            Me(Me.tablecisa_individual.idaddresstypeSoleTrader2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader2FullAddressNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2FullAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader2FullAddressNull()
            Me(Me.tablecisa_individual.SoleTrader2FullAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader2StreetNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2StreetNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader2StreetNoNull()
            Me(Me.tablecisa_individual.SoleTrader2StreetNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader2PostalCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2PostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader2PostalCodeNull()
            Me(Me.tablecisa_individual.SoleTrader2PostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader2SubdivisionNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2SubdivisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader2SubdivisionNull()
            Me(Me.tablecisa_individual.SoleTrader2SubdivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader2BarangayNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2BarangayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader2BarangayNull()
            Me(Me.tablecisa_individual.SoleTrader2BarangayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader2CityNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader2CityNull()
            Me(Me.tablecisa_individual.SoleTrader2CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader2ProvinceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2ProvinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader2ProvinceNull()
            Me(Me.tablecisa_individual.SoleTrader2ProvinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsidcountrySoleTrader2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcountrySoleTrader2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetidcountrySoleTrader2Null()
            Me(Me.tablecisa_individual.idcountrySoleTrader2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsidHOLTypeSoleTrader2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idHOLTypeSoleTrader2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetidHOLTypeSoleTrader2Null()
            Me(Me.tablecisa_individual.idHOLTypeSoleTrader2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader2OccupiedSinceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2OccupiedSinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader2OccupiedSinceNull()
            Me(Me.tablecisa_individual.SoleTrader2OccupiedSinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsididenttypeSoleTrader1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ididenttypeSoleTrader1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetididenttypeSoleTrader1Null()
            Me(Me.tablecisa_individual.ididenttypeSoleTrader1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader1IdentNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1IdentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader1IdentNoNull()
            Me(Me.tablecisa_individual.SoleTrader1IdentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsididenttypeSoleTrader2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ididenttypeSoleTrader2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetididenttypeSoleTrader2Null()
            Me(Me.tablecisa_individual.ididenttypeSoleTrader2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader2IdentNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2IdentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader2IdentNoNull()
            Me(Me.tablecisa_individual.SoleTrader2IdentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsidcontracttypeSoleTrader1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcontracttypeSoleTrader1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetidcontracttypeSoleTrader1Null()
            Me(Me.tablecisa_individual.idcontracttypeSoleTrader1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader1ContactValueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1ContactValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader1ContactValueNull()
            Me(Me.tablecisa_individual.SoleTrader1ContactValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsidcontacttypeSoleTrader2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcontacttypeSoleTrader2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetidcontacttypeSoleTrader2Null()
            Me(Me.tablecisa_individual.idcontacttypeSoleTrader2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSoleTrader2ContactValueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2ContactValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSoleTrader2ContactValueNull()
            Me(Me.tablecisa_individual.SoleTrader2ContactValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdesc_titleNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.desc_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdesc_titleNull()
            Me(Me.tablecisa_individual.desc_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdesc_genderNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.desc_genderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdesc_genderNull()
            Me(Me.tablecisa_individual.desc_genderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCountryBirthNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.CountryBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCountryBirthNull()
            Me(Me.tablecisa_individual.CountryBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCountryNationalityNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.CountryNationalityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCountryNationalityNull()
            Me(Me.tablecisa_individual.CountryNationalityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdesc_yesnoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.desc_yesnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdesc_yesnoNull()
            Me(Me.tablecisa_individual.desc_yesnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isdesc_civilstatusNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.desc_civilstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setdesc_civilstatusNull()
            Me(Me.tablecisa_individual.desc_civilstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddress1TypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddress1TypeNull()
            Me(Me.tablecisa_individual.Address1TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCountryAddress1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.CountryAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCountryAddress1Null()
            Me(Me.tablecisa_individual.CountryAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHOLTypeAddress1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.HOLTypeAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHOLTypeAddress1Null()
            Me(Me.tablecisa_individual.HOLTypeAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsAddressType2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.AddressType2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetAddressType2Null()
            Me(Me.tablecisa_individual.AddressType2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCountryAddress2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.CountryAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCountryAddress2Null()
            Me(Me.tablecisa_individual.CountryAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHOLTypeAddress2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.HOLTypeAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHOLTypeAddress2Null()
            Me(Me.tablecisa_individual.HOLTypeAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIdentType1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.IdentType1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIdentType1Null()
            Me(Me.tablecisa_individual.IdentType1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIdentType2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.IdentType2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIdentType2Null()
            Me(Me.tablecisa_individual.IdentType2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIdentType3Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.IdentType3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIdentType3Null()
            Me(Me.tablecisa_individual.IdentType3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIDType1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.IDType1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIDType1Null()
            Me(Me.tablecisa_individual.IDType1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIDType2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.IDType2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIDType2Null()
            Me(Me.tablecisa_individual.IDType2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIDType3Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.IDType3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIDType3Null()
            Me(Me.tablecisa_individual.IDType3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCountryID1IssueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.CountryID1IssueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCountryID1IssueNull()
            Me(Me.tablecisa_individual.CountryID1IssueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCountryID2IssueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.CountryID2IssueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCountryID2IssueNull()
            Me(Me.tablecisa_individual.CountryID2IssueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCountryID3IssueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.CountryID3IssueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCountryID3IssueNull()
            Me(Me.tablecisa_individual.CountryID3IssueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactType1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ContactType1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactType1Null()
            Me(Me.tablecisa_individual.ContactType1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContactType2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ContactType2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContactType2Null()
            Me(Me.tablecisa_individual.ContactType2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class lanlafen_individualRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As lanlafen_individualRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As lanlafen_individualRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As lanlafen_individualRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub lanlafen_individualRowChangeEventHandler(ByVal sender As Object, ByVal e As lanlafen_individualRowChangeEvent)
End Class
