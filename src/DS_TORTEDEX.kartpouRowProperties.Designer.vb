Partial Public Class DS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IMP_GAZETDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_TORTEDEX = New DS_TORTEDEX()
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
            attribute2.FixedValue = "IMP_GAZETDataTable"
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
        
        Private Sub IMP_GAZETDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.record_textColumn.ColumnName) Then
            End If
            
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class REPORTMEMORow
        Inherits Global.System.Data.DataRow
        
        Private tableREPORTMEMO As REPORTMEMODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableREPORTMEMO = CType(Me.Table,REPORTMEMODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODUOZ() As String
            Get
                Return CType(Me(Me.tableREPORTMEMO.CODUOZColumn),String)
            End Get
            Set
                Me(Me.tableREPORTMEMO.CODUOZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODREP() As Integer
            Get
                Return CType(Me(Me.tableREPORTMEMO.CODREPColumn),Integer)
            End Get
            Set
                Me(Me.tableREPORTMEMO.CODREPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORTMEMO.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'REPORTMEMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORTMEMO.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tableREPORTMEMO.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'REPORTMEMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORTMEMO.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODAB() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORTMEMO.CODABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODAB' in table 'REPORTMEMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORTMEMO.CODABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableREPORTMEMO.TEXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT' in table 'REPORTMEMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREPORTMEMO.TEXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableREPORTMEMO.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableREPORTMEMO.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZNull() As Boolean
            Return Me.IsNull(Me.tableREPORTMEMO.DATEIZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZNull()
            Me(Me.tableREPORTMEMO.DATEIZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODABNull() As Boolean
            Return Me.IsNull(Me.tableREPORTMEMO.CODABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODABNull()
            Me(Me.tableREPORTMEMO.CODABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEXTNull() As Boolean
            Return Me.IsNull(Me.tableREPORTMEMO.TEXTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEXTNull()
            Me(Me.tableREPORTMEMO.TEXTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class kartpouRow
        Inherits Global.System.Data.DataRow
        
        Private tablekartpou As kartpouDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekartpou = CType(Me.Table,kartpouDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablekartpou.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablekartpou.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_CZ() As String
            Get
                Return CType(Me(Me.tablekartpou.COD_CZColumn),String)
            End Get
            Set
                Me(Me.tablekartpou.COD_CZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMPOU() As Integer
            Get
                Return CType(Me(Me.tablekartpou.NUMPOUColumn),Integer)
            End Get
            Set
                Me(Me.tablekartpou.NUMPOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _REGION() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.REGIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGION' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.REGIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODVDEJAT1() As String
            Get
                Return CType(Me(Me.tablekartpou.CODVDEJAT1Column),String)
            End Get
            Set
                Me(Me.tablekartpou.CODVDEJAT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODVDEJAT2() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODVDEJAT2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODVDEJAT2' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODVDEJAT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODVDEJAT3() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODVDEJAT3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODVDEJAT3' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODVDEJAT3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODVPOU() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODVPOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODVPOU' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODVPOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHISL() As Integer
            Get
                Return CType(Me(Me.tablekartpou.CHISLColumn),Integer)
            End Get
            Set
                Me(Me.tablekartpou.CHISLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHISL_RAB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CHISL_RABColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHISL_RAB' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CHISL_RABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_KR() As String
            Get
                Return CType(Me(Me.tablekartpou.NAME_KRColumn),String)
            End Get
            Set
                Me(Me.tablekartpou.NAME_KRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_POL() As String
            Get
                Return CType(Me(Me.tablekartpou.NAME_POLColumn),String)
            End Get
            Set
                Me(Me.tablekartpou.NAME_POLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSTIND() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.POSTINDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSTIND' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.POSTINDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESPOU() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.ADRESPOUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADRESPOU' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.ADRESPOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROOTDKAD() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.PROOTDKADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROOTDKAD' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.PROOTDKADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODVIDOL1() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODVIDOL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODVIDOL1' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODVIDOL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAMELY1() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.FAMELY1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAMELY1' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.FAMELY1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IME1() As String
            Get
                Return CType(Me(Me.tablekartpou.IME1Column),String)
            End Get
            Set
                Me(Me.tablekartpou.IME1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTCHES1() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.OTCHES1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTCHES1' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.OTCHES1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PHONE1A() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.PHONE1AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE1A' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.PHONE1AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PHONE1B() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.PHONE1BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE1B' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.PHONE1BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODVIDOL2() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODVIDOL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODVIDOL2' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODVIDOL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAMELY2() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.FAMELY2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAMELY2' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.FAMELY2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IME2() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.IME2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IME2' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.IME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTCHES2() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.OTCHES2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTCHES2' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.OTCHES2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PHONE2A() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.PHONE2AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE2A' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.PHONE2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PHONE2B() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.PHONE2BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE2B' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.PHONE2BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAX' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E_MAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.E_MAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E_MAIL' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.E_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIM() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.PRIMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIM' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.PRIMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RNN() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.RNNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RNN' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.RNNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INFO() As SByte
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.INFOColumn),SByte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INFO' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.INFOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PR_AUTO() As SByte
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.PR_AUTOColumn),SByte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR_AUTO' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.PR_AUTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INET() As SByte
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.INETColumn),SByte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INET' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.INETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOGIN() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.LOGINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGIN' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.LOGINColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
