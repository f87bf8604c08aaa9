Partial Public Class DisplayIndividualDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_individualRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1Subdivision() As String
            Get
                If Me.IsSoleTrader1SubdivisionNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1SubdivisionColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1SubdivisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1Barangay() As String
            Get
                If Me.IsSoleTrader1BarangayNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1BarangayColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1BarangayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1City() As String
            Get
                If Me.IsSoleTrader1CityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1CityColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1Province() As String
            Get
                If Me.IsSoleTrader1ProvinceNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1ProvinceColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1ProvinceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcountrySoleTraderr1() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcountrySoleTraderr1Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcountrySoleTraderr1' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcountrySoleTraderr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idHOLTypeSoleTrader1() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idHOLTypeSoleTrader1Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idHOLTypeSoleTrader1' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idHOLTypeSoleTrader1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1OccupiedSince() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1OccupiedSinceColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader1OccupiedSince' in table 'lanlafen_individual' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1OccupiedSinceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idaddresstypeSoleTrader2() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idaddresstypeSoleTrader2Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idaddresstypeSoleTrader2' in table 'lanlafen_individual' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idaddresstypeSoleTrader2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2FullAddress() As String
            Get
                If Me.IsSoleTrader2FullAddressNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2FullAddressColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2FullAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2StreetNo() As String
            Get
                If Me.IsSoleTrader2StreetNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2StreetNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2StreetNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2PostalCode() As String
            Get
                If Me.IsSoleTrader2PostalCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2PostalCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2PostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2Subdivision() As String
            Get
                If Me.IsSoleTrader2SubdivisionNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2SubdivisionColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2SubdivisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2Barangay() As String
            Get
                If Me.IsSoleTrader2BarangayNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2BarangayColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2BarangayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2City() As String
            Get
                If Me.IsSoleTrader2CityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2CityColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2Province() As String
            Get
                If Me.IsSoleTrader2ProvinceNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2ProvinceColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2ProvinceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcountrySoleTrader2() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcountrySoleTrader2Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcountrySoleTrader2' in table 'lanlafen_individual' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcountrySoleTrader2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idHOLTypeSoleTrader2() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idHOLTypeSoleTrader2Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idHOLTypeSoleTrader2' in table 'lanlafen_individual' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idHOLTypeSoleTrader2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2OccupiedSince() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2OccupiedSinceColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader2OccupiedSince' in table 'lanlafen_individual' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2OccupiedSinceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ididenttypeSoleTrader1() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.ididenttypeSoleTrader1Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ididenttypeSoleTrader1' in table 'lanlafen_individual' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.ididenttypeSoleTrader1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1IdentNo() As String
            Get
                If Me.IsSoleTrader1IdentNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1IdentNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1IdentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ididenttypeSoleTrader2() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.ididenttypeSoleTrader2Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ididenttypeSoleTrader2' in table 'lanlafen_individual' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.ididenttypeSoleTrader2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2IdentNo() As String
            Get
                If Me.IsSoleTrader2IdentNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2IdentNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2IdentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcontracttypeSoleTrader1() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcontracttypeSoleTrader1Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcontracttypeSoleTrader1' in table 'lanlafen_individual' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcontracttypeSoleTrader1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1ContactValue() As String
            Get
                If Me.IsSoleTrader1ContactValueNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1ContactValueColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1ContactValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcontacttypeSoleTrader2() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcontacttypeSoleTrader2Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcontacttypeSoleTrader2' in table 'lanlafen_individual' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcontacttypeSoleTrader2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2ContactValue() As String
            Get
                If Me.IsSoleTrader2ContactValueNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2ContactValueColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2ContactValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_title() As String
            Get
                If Me.Isval_titleNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.val_titleColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.val_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_gender() As String
            Get
                If Me.Isval_genderNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.val_genderColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.val_genderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_yesno() As String
            Get
                If Me.Isval_yesnoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.val_yesnoColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.val_yesnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_civilstatus() As String
            Get
                If Me.Isval_civilstatusNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.val_civilstatusColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.val_civilstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_psic() As String
            Get
                If Me.Isval_psicNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.val_psicColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.val_psicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_annualmonthly() As String
            Get
                If Me.Isval_annualmonthlyNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.val_annualmonthlyColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.val_annualmonthlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_currency() As String
            Get
                If Me.Isval_currencyNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.val_currencyColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.val_currencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_occupstatus() As String
            Get
                If Me.Isval_occupstatusNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.val_occupstatusColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.val_occupstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property val_psoc() As String
            Get
                If Me.Isval_psocNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.val_psocColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.val_psocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryBirth() As String
            Get
                If Me.IsCountryBirthNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.CountryBirthColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.CountryBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryNationality() As String
            Get
                If Me.IsCountryNationalityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.CountryNationalityColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.CountryNationalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryAddress1() As String
            Get
                If Me.IsCountryAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.CountryAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.CountryAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryAddress2() As String
            Get
                If Me.IsCountryAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.CountryAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.CountryAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryID1Issue() As String
            Get
                If Me.IsCountryID1IssueNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.CountryID1IssueColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.CountryID1IssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryID2Issue() As String
            Get
                If Me.IsCountryID2IssueNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.CountryID2IssueColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.CountryID2IssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryID3Issue() As String
            Get
                If Me.IsCountryID3IssueNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.CountryID3IssueColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.CountryID3IssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountrySoleTrader1() As String
            Get
                If Me.IsCountrySoleTrader1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.CountrySoleTrader1Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.CountrySoleTrader1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountrySoleTrader2() As String
            Get
                If Me.IsCountrySoleTrader2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.CountrySoleTrader2Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.CountrySoleTrader2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddressType1() As String
            Get
                If Me.IsAddressType1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.AddressType1Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.AddressType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddressType2() As String
            Get
                If Me.IsAddressType2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.AddressType2Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.AddressType2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddressTypeSoleTrader1() As String
            Get
                If Me.IsAddressTypeSoleTrader1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.AddressTypeSoleTrader1Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.AddressTypeSoleTrader1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddressTypeSoleTrader2() As String
            Get
                If Me.IsAddressTypeSoleTrader2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.AddressTypeSoleTrader2Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.AddressTypeSoleTrader2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HOLTypeAddress1() As String
            Get
                If Me.IsHOLTypeAddress1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.HOLTypeAddress1Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.HOLTypeAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HOLTypeAddress2() As String
            Get
                If Me.IsHOLTypeAddress2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.HOLTypeAddress2Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.HOLTypeAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HOLTypeSoleTrader1() As String
            Get
                If Me.IsHOLTypeSoleTrader1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.HOLTypeSoleTrader1Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.HOLTypeSoleTrader1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HOLTypeSoleTrader2() As String
            Get
                If Me.IsHOLTypeSoleTrader2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.HOLTypeSoleTrader2Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.HOLTypeSoleTrader2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdentType1() As String
            Get
                If Me.IsIdentType1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.IdentType1Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.IdentType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdentType2() As String
            Get
                If Me.IsIdentType2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.IdentType2Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.IdentType2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdentType3() As String
            Get
                If Me.IsIdentType3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.IdentType3Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.IdentType3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdentTypeSoleTrader1() As String
            Get
                If Me.IsIdentTypeSoleTrader1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.IdentTypeSoleTrader1Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.IdentTypeSoleTrader1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdentTypeSoleTrader2() As String
            Get
                If Me.IsIdentTypeSoleTrader2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.IdentTypeSoleTrader2Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.IdentTypeSoleTrader2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDType1() As String
            Get
                If Me.IsIDType1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.IDType1Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.IDType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDType2() As String
            Get
                If Me.IsIDType2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.IDType2Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.IDType2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDType3() As String
            Get
                If Me.IsIDType3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.IDType3Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.IDType3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactType1() As String
            Get
                If Me.IsContactType1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.ContactType1Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.ContactType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactType2() As String
            Get
                If Me.IsContactType2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.ContactType2Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.ContactType2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactTypeSoleTrader1() As String
            Get
                If Me.IsContactTypeSoleTrader1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.ContactTypeSoleTrader1Column),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.ContactTypeSoleTrader1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
