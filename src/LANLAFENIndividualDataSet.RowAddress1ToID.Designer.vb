Option Strict Off
Option Explicit On

Partial Public Class LANLAFENIndividualDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_individualRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1FullAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address1FullAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1FullAddress' in table 'lanlafen_individual' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Address1FullAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1StreetNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address1StreetNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1StreetNo' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Address1StreetNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1PostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address1PostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1PostalCode' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Address1PostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1Subdivision() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address1SubdivisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1Subdivision' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Address1SubdivisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1Barangay() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address1BarangayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1Barangay' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Address1BarangayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1City() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address1CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1City' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Address1CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1Province() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address1ProvinceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1Province' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Address1ProvinceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcountryAddress1() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcountryAddress1Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcountryAddress1' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcountryAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idholtypeAddress1() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idholtypeAddress1Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idholtypeAddress1' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idholtypeAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1OccupiedSince() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address1OccupiedSinceColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1OccupiedSince' in table 'lanlafen_individual' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Address1OccupiedSinceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idaddress2type() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idaddress2typeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idaddress2type' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idaddress2typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2FullAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address2FullAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2FullAddress' in table 'lanlafen_individual' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Address2FullAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2StreetNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address2StreetNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2StreetNo' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Address2StreetNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2PostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address2PostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2PostalCode' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Address2PostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2Subdivision() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address2SubdivisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2Subdivision' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Address2SubdivisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2Barangay() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address2BarangayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2Barangay' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Address2BarangayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2City() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address2CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2City' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Address2CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2Province() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address2ProvinceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2Province' in table 'lanlafen_individual' is DBNull.", e)
                End Try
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2OccupiedSince' in table 'lanlafen_individual' is DBNull.",e)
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
                Try 
                    Return CType(Me(Me.tablecisa_individual.Ident1NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ident1Number' in table 'lanlafen_individual' is DBNull.", e)
                End Try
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
                Try 
                    Return CType(Me(Me.tablecisa_individual.Ident2NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ident2Number' in table 'lanlafen_individual' is DBNull.", e)
                End Try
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
                Try 
                    Return CType(Me(Me.tablecisa_individual.Ident3NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ident3Number' in table 'lanlafen_individual' is DBNull.", e)
                End Try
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
                Try 
                    Return CType(Me(Me.tablecisa_individual.ID1NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID1Number' in table 'lanlafen_individual' is DBNull.", e)
                End Try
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID1IssueDate' in table 'lanlafen_individual' is DBNull.",e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID1ExpDate' in table 'lanlafen_individual' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.ID1ExpDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID1IssuedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.ID1IssuedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID1IssuedBy' in table 'lanlafen_individual' is DBNull.", e)
                End Try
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
                Try 
                    Return CType(Me(Me.tablecisa_individual.ID2NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID2Number' in table 'lanlafen_individual' is DBNull.", e)
                End Try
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID2IssueDate' in table 'lanlafen_individual' is DBNull.",e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID2ExpDate' in table 'lanlafen_individual' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.ID2ExpDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID2IssuedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.ID2IssuedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID2IssuedBy' in table 'lanlafen_individual' is DBNull.", e)
                End Try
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
                Try 
                    Return CType(Me(Me.tablecisa_individual.ID3NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID3Number' in table 'lanlafen_individual' is DBNull.", e)
                End Try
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID3IssueDate' in table 'lanlafen_individual' is DBNull.",e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID3ExpDate' in table 'lanlafen_individual' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.ID3ExpDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
