Option Strict Off
Option Explicit On

Partial Public Class DisplayIndividualDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_individualDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_individualRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event lanlafen_individualRowChanging As lanlafen_individualRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event lanlafen_individualRowChanged As lanlafen_individualRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event lanlafen_individualRowDeleting As lanlafen_individualRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event lanlafen_individualRowDeleted As lanlafen_individualRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcisa_individualRow() As lanlafen_individualRow
            Return CType(Me.NewRow,lanlafen_individualRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_individualRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_individualRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.lanlafen_individualRowChangedEvent) Is Nothing) Then
                RaiseEvent lanlafen_individualRowChanged(Me, New lanlafen_individualRowChangeEvent(CType(e.Row,lanlafen_individualRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.lanlafen_individualRowChangingEvent) Is Nothing) Then
                RaiseEvent lanlafen_individualRowChanging(Me, New lanlafen_individualRowChangeEvent(CType(e.Row,lanlafen_individualRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.lanlafen_individualRowDeletedEvent) Is Nothing) Then
                RaiseEvent lanlafen_individualRowDeleted(Me, New lanlafen_individualRowChangeEvent(CType(e.Row,lanlafen_individualRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.lanlafen_individualRowDeletingEvent) Is Nothing) Then
                RaiseEvent lanlafen_individualRowDeleting(Me, New lanlafen_individualRowChangeEvent(CType(e.Row,lanlafen_individualRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removecisa_individualRow(ByVal row As lanlafen_individualRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DisplayIndividualDataSet = New DisplayIndividualDataSet()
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
            attribute2.FixedValue = "lanlafen_individualDataTable"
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
    Partial Public Class lanlafen_individualRow
        Inherits Global.System.Data.DataRow
        
        Private tablecisa_individual As lanlafen_individualDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecisa_individual = CType(Me.Table,lanlafen_individualDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idindividual() As UInteger
            Get
                Return CType(Me(Me.tablecisa_individual.idindividualColumn),UInteger)
            End Get
            Set
                Me(Me.tablecisa_individual.idindividualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idclient() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idclientColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idclient' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idclientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecordType() As String
            Get
                If Me.IsRecordTypeNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.RecordTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.RecordTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProviderCode() As String
            Get
                If Me.IsProviderCodeNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.ProviderCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.ProviderCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BranchCode() As String
            Get
                If Me.IsBranchCodeNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.BranchCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.BranchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubjectReferenceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SubjectReferenceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubjectReferenceDate' in table 'lanlafen_individual' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SubjectReferenceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProviderSubjectNo() As String
            Get
                If Me.IsProviderSubjectNoNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.ProviderSubjectNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.ProviderSubjectNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idtitle() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idtitleColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idtitle' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idtitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstName() As String
            Get
                If Me.IsFirstNameNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.FirstNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastName() As String
            Get
                If Me.IsLastNameNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.LastNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MiddleName() As String
            Get
                If Me.IsMiddleNameNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.MiddleNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.MiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SuffixName() As String
            Get
                If Me.IsSuffixNameNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SuffixNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SuffixNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NickName() As String
            Get
                If Me.IsNickNameNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.NickNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.NickNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PreviousLastName() As String
            Get
                If Me.IsPreviousLastNameNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.PreviousLastNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.PreviousLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idgender() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idgenderColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idgender' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idgenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateOfBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.DateOfBirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOfBirth' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.DateOfBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PlaceOfBirth() As String
            Get
                If Me.IsPlaceOfBirthNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.PlaceOfBirthColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.PlaceOfBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcountryBirth() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcountryBirthColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcountryBirth' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcountryBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcountryNationality() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcountryNationalityColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcountryNationality' in table 'lanlafen_individual' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcountryNationalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idyesnoResident() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idyesnoResidentColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idyesnoResident' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idyesnoResidentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcivilstatus() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcivilstatusColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcivilstatus' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcivilstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumDependants() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.NumDependantsColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumDependants' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.NumDependantsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumCarsOwned() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.NumCarsOwnedColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumCarsOwned' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.NumCarsOwnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpouseFirstName() As String
            Get
                If Me.IsSpouseFirstNameNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SpouseFirstNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SpouseFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpouseLastName() As String
            Get
                If Me.IsSpouseLastNameNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SpouseLastNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SpouseLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpouseMiddleName() As String
            Get
                If Me.IsSpouseMiddleNameNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.SpouseMiddleNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.SpouseMiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MothersMaidenFirstName() As String
            Get
                If Me.IsMothersMaidenFirstNameNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.MothersMaidenFirstNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.MothersMaidenFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MothersMaidenLastName() As String
            Get
                If Me.IsMothersMaidenLastNameNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.MothersMaidenLastNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.MothersMaidenLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MothersMaidenMiddleName() As String
            Get
                If Me.IsMothersMaidenMiddleNameNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.MothersMaidenMiddleNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.MothersMaidenMiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FatherFirstName() As String
            Get
                If Me.IsFatherFirstNameNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.FatherFirstNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.FatherFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FatherLastName() As String
            Get
                If Me.IsFatherLastNameNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.FatherLastNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.FatherLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FatherMiddleName() As String
            Get
                If Me.IsFatherMiddleNameNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.FatherMiddleNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.FatherMiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FatherSuffixName() As String
            Get
                If Me.IsFatherSuffixNameNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.FatherSuffixNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.FatherSuffixNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idaddress1type() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idaddress1typeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idaddress1type' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idaddress1typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1FullAddress() As String
            Get
                If Me.IsAddress1FullAddressNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Address1FullAddressColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Address1FullAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1StreetNo() As String
            Get
                If Me.IsAddress1StreetNoNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Address1StreetNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Address1StreetNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1PostalCode() As String
            Get
                If Me.IsAddress1PostalCodeNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Address1PostalCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Address1PostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1Subdivision() As String
            Get
                If Me.IsAddress1SubdivisionNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Address1SubdivisionColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Address1SubdivisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1Barangay() As String
            Get
                If Me.IsAddress1BarangayNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Address1BarangayColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Address1BarangayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1City() As String
            Get
                If Me.IsAddress1CityNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Address1CityColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Address1CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1Province() As String
            Get
                If Me.IsAddress1ProvinceNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Address1ProvinceColumn),String)
                End If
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1OccupiedSince' in table 'lanlafen_individual' is DBN"& _ 
                            "ull.", e)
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
                If Me.IsAddress2FullAddressNull = true Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablecisa_individual.Address2FullAddressColumn),String)
                End If
            End Get
            Set
                Me(Me.tablecisa_individual.Address2FullAddressColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
