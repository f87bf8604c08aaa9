Partial Public Class IndividualDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_individualRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcontacttype2() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcontacttype2Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcontacttype2' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcontacttype2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact2Value() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Contact2ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact2Value' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Contact2ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmpCompanyName() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.EmpCompanyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpCompanyName' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.EmpCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmployerTIN() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.EmployerTINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployerTIN' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.EmployerTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmpPhoneNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.EmpPhoneNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpPhoneNo' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.EmpPhoneNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idpsicEmployer() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idpsicEmployerColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idpsicEmployer' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idpsicEmployerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmpGrossIncome() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.EmpGrossIncomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpGrossIncome' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.EmpGrossIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idannualmonthlyEmp() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idannualmonthlyEmpColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idannualmonthlyEmp' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idannualmonthlyEmpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcurrencyEmp() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcurrencyEmpColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcurrencyEmp' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcurrencyEmpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idoccupstatusEmp() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idoccupstatusEmpColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idoccupstatusEmp' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idoccupstatusEmpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmpDateHiredFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.EmpDateHiredFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpDateHiredFrom' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.EmpDateHiredFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmpDateHiredTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.EmpDateHiredToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpDateHiredTo' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.EmpDateHiredToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idpsocEmpOccupType() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idpsocEmpOccupTypeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idpsocEmpOccupType' in table 'lanlafen_individual' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idpsocEmpOccupTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTraderName() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTraderNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTraderName' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTraderNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idaddresstypeSoleTrade1() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idaddresstypeSoleTrade1Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idaddresstypeSoleTrade1' in table 'lanlafen_individual' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idaddresstypeSoleTrade1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1FullAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1FullAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader1FullAddress' in table 'lanlafen_individual' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1FullAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1StreetNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1StreetNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader1StreetNo' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1StreetNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1PostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1PostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader1PostalCode' in table 'lanlafen_individual' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1PostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1Subdivision() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1SubdivisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader1Subdivision' in table 'lanlafen_individual' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1SubdivisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1Barangay() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1BarangayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader1Barangay' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1BarangayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1City() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader1City' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1Province() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1ProvinceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader1Province' in table 'lanlafen_individual' is DBNul"& _ 
                            "l.", e)
                End Try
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcountrySoleTraderr1' in table 'lanlafen_individual' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idHOLTypeSoleTrader1' in table 'lanlafen_individual' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader1OccupiedSince' in table 'lanlafen_individual' is DB"& _ 
                            "Null.", e)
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
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2FullAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader2FullAddress' in table 'lanlafen_individual' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2FullAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2StreetNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2StreetNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader2StreetNo' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2StreetNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2PostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2PostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader2PostalCode' in table 'lanlafen_individual' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2PostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2Subdivision() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2SubdivisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader2Subdivision' in table 'lanlafen_individual' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2SubdivisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2Barangay() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2BarangayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader2Barangay' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2BarangayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2City() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader2City' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2Province() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2ProvinceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader2Province' in table 'lanlafen_individual' is DBNul"& _ 
                            "l.", e)
                End Try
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcountrySoleTrader2' in table 'lanlafen_individual' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idHOLTypeSoleTrader2' in table 'lanlafen_individual' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader2OccupiedSince' in table 'lanlafen_individual' is DB"& _ 
                            "Null.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ididenttypeSoleTrader1' in table 'lanlafen_individual' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.ididenttypeSoleTrader1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1IdentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1IdentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader1IdentNo' in table 'lanlafen_individual' is DBNull.", e)
                End Try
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ididenttypeSoleTrader2' in table 'lanlafen_individual' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.ididenttypeSoleTrader2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2IdentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2IdentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader2IdentNo' in table 'lanlafen_individual' is DBNull.", e)
                End Try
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcontracttypeSoleTrader1' in table 'lanlafen_individual' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcontracttypeSoleTrader1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1ContactValue() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1ContactValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader1ContactValue' in table 'lanlafen_individual' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1ContactValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
