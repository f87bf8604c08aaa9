Option Strict Off
Option Explicit On

Partial Public Class DisplayIndividualDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class lanlafen_individualRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2StreetNo() As String
            Get
                If Me.IsAddress2StreetNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Address2StreetNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Address2StreetNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2PostalCode() As String
            Get
                If Me.IsAddress2PostalCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Address2PostalCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Address2PostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2Subdivision() As String
            Get
                If Me.IsAddress2SubdivisionNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Address2SubdivisionColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Address2SubdivisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2Barangay() As String
            Get
                If Me.IsAddress2BarangayNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Address2BarangayColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Address2BarangayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2City() As String
            Get
                If Me.IsAddress2CityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Address2CityColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Address2CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2Province() As String
            Get
                If Me.IsAddress2ProvinceNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Address2ProvinceColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Address2ProvinceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcountryAddress2() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcountryAddress2Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcountryAddress2' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcountryAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idholtypeAddress2() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idholtypeAddress2Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idholtypeAddress2' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idholtypeAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2OccupiedSince() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address2OccupiedSinceColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2OccupiedSince' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Address2OccupiedSinceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idIdent1Type1() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idIdent1Type1Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idIdent1Type1' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idIdent1Type1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ident1Number() As String
            Get
                If Me.IsIdent1NumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Ident1NumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Ident1NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idIdentType2() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idIdentType2Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idIdentType2' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idIdentType2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ident2Number() As String
            Get
                If Me.IsIdent2NumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Ident2NumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Ident2NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idIdentType3() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idIdentType3Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idIdentType3' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idIdentType3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ident3Number() As String
            Get
                If Me.IsIdent3NumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Ident3NumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Ident3NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idIdType1() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idIdType1Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idIdType1' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idIdType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID1Number() As String
            Get
                If Me.IsID1NumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.ID1NumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.ID1NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID1IssueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.ID1IssueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID1IssueDate' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.ID1IssueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcountryID1Issue() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcountryID1IssueColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcountryID1Issue' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcountryID1IssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID1ExpDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.ID1ExpDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID1ExpDate' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.ID1ExpDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID1IssuedBy() As String
            Get
                If Me.IsID1IssuedByNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.ID1IssuedByColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.ID1IssuedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idIdType2() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idIdType2Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idIdType2' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idIdType2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID2Number() As String
            Get
                If Me.IsID2NumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.ID2NumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.ID2NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID2IssueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.ID2IssueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID2IssueDate' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.ID2IssueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcountryID2Issue() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcountryID2IssueColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcountryID2Issue' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcountryID2IssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID2ExpDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.ID2ExpDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID2ExpDate' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.ID2ExpDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID2IssuedBy() As String
            Get
                If Me.IsID2IssuedByNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.ID2IssuedByColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.ID2IssuedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idIdType3() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idIdType3Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idIdType3' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idIdType3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID3Number() As String
            Get
                If Me.IsID3NumberNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.ID3NumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.ID3NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID3IssueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.ID3IssueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID3IssueDate' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.ID3IssueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcountryID3Issue() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcountryID3IssueColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcountryID3Issue' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcountryID3IssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID3ExpDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.ID3ExpDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID3ExpDate' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.ID3ExpDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID3IssuedBy() As String
            Get
                If Me.IsID3IssuedByNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.ID3IssuedByColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.ID3IssuedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcontacttype1() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcontacttype1Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcontacttype1' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcontacttype1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact1Value() As String
            Get
                If Me.IsContact1ValueNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Contact1ValueColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Contact1ValueColumn) = value
            End Set
        End Property
        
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
                If Me.IsContact2ValueNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Contact2ValueColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Contact2ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmpCompanyName() As String
            Get
                If Me.IsEmpCompanyNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.EmpCompanyNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.EmpCompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmployerTIN() As String
            Get
                If Me.IsEmployerTINNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.EmployerTINColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.EmployerTINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmpPhoneNo() As String
            Get
                If Me.IsEmpPhoneNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.EmpPhoneNoColumn),String)
                End If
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
                If Me.IsEmpGrossIncomeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.EmpGrossIncomeColumn),String)
                End If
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idpsocEmpOccupType' in table 'lanlafen_individual' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idpsocEmpOccupTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTraderName() As String
            Get
                If Me.IsSoleTraderNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTraderNameColumn),String)
                End If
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idaddresstypeSoleTrade1' in table 'lanlafen_individual' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idaddresstypeSoleTrade1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1FullAddress() As String
            Get
                If Me.IsSoleTrader1FullAddressNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1FullAddressColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1FullAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1StreetNo() As String
            Get
                If Me.IsSoleTrader1StreetNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1StreetNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1StreetNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1PostalCode() As String
            Get
                If Me.IsSoleTrader1PostalCodeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1PostalCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1PostalCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
