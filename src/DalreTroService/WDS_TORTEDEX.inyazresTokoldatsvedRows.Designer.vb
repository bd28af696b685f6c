Namespace DalreTroService
Partial Public Class WDS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    Partial Public Class archiv_vacDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.archiv_vacRowDeletedEvent) Is Nothing) Then
                RaiseEvent archiv_vacRowDeleted(Me, New archiv_vacRowChangeEvent(CType(e.Row,archiv_vacRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.archiv_vacRowDeletingEvent) Is Nothing) Then
                RaiseEvent archiv_vacRowDeleting(Me, New archiv_vacRowChangeEvent(CType(e.Row,archiv_vacRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removearchiv_vacRow(ByVal row As archiv_vacRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As WDS_TORTEDEX = New WDS_TORTEDEX()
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
            attribute2.FixedValue = "archiv_vacDataTable"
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
    Public Class inyazresRow
        Inherits Global.System.Data.DataRow
        
        Private tableinyazres As inyazresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinyazres = CType(Me.Table,inyazresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPP() As Integer
            Get
                Return CType(Me(Me.tableinyazres.NPPColumn),Integer)
            End Get
            Set
                Me(Me.tableinyazres.NPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODRES() As UInteger
            Get
                Return CType(Me(Me.tableinyazres.CODRESColumn),UInteger)
            End Get
            Set
                Me(Me.tableinyazres.CODRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG() As String
            Get
                Try 
                    Return CType(Me(Me.tableinyazres.LANGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANG' in table 'inyazres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinyazres.LANGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LEVEL() As String
            Get
                Return CType(Me(Me.tableinyazres.LEVELColumn),String)
            End Get
            Set
                Me(Me.tableinyazres.LEVELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Return CType(Me(Me.tableinyazres.DATEIZColumn),Date)
            End Get
            Set
                Me(Me.tableinyazres.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEBEG() As Date
            Get
                Return CType(Me(Me.tableinyazres.DATEBEGColumn),Date)
            End Get
            Set
                Me(Me.tableinyazres.DATEBEGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property uid() As UInteger
            Get
                Return CType(Me(Me.tableinyazres.uidColumn),UInteger)
            End Get
            Set
                Me(Me.tableinyazres.uidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANGNull() As Boolean
            Return Me.IsNull(Me.tableinyazres.LANGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANGNull()
            Me(Me.tableinyazres.LANGColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLEVELNull() As Boolean
            Return Me.IsNull(Me.tableinyazres.LEVELColumn)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class inyazRow
        Inherits Global.System.Data.DataRow
        
        Private tableinyaz As inyazDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinyaz = CType(Me.Table,inyazDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPP() As Integer
            Get
                Return CType(Me(Me.tableinyaz.NPPColumn),Integer)
            End Get
            Set
                Me(Me.tableinyaz.NPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODVAC() As UInteger
            Get
                Return CType(Me(Me.tableinyaz.CODVACColumn),UInteger)
            End Get
            Set
                Me(Me.tableinyaz.CODVACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG() As String
            Get
                Return CType(Me(Me.tableinyaz.LANGColumn),String)
            End Get
            Set
                Me(Me.tableinyaz.LANGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LEVEL() As String
            Get
                Return CType(Me(Me.tableinyaz.LEVELColumn),String)
            End Get
            Set
                Me(Me.tableinyaz.LEVELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Return CType(Me(Me.tableinyaz.DATEIZColumn),Date)
            End Get
            Set
                Me(Me.tableinyaz.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEBEG() As Date
            Get
                Return CType(Me(Me.tableinyaz.DATEBEGColumn),Date)
            End Get
            Set
                Me(Me.tableinyaz.DATEBEGColumn) = value
            End Set
        End Property
        
        Public Function IsLANGNull() As Boolean
            Return Me.IsNull(Me.tableinyaz.LANGColumn)
        End Function
        
        Public Function IsLEVELNull() As Boolean
            Return Me.IsNull(Me.tableinyaz.LEVELColumn)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class kartorgRow
        Inherits Global.System.Data.DataRow
        
        Private tablekartorg As kartorgDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekartorg = CType(Me.Table,kartorgDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPP() As Integer
            Get
                Return CType(Me(Me.tablekartorg.NPPColumn),Integer)
            End Get
            Set
                Me(Me.tablekartorg.NPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddressNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddressNull()
            Me(Me.tablekartorg.addressColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class kolvakresRow
        Inherits Global.System.Data.DataRow
        
        Private tablekolvakres As kolvakresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekolvakres = CType(Me.Table,kolvakresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_VAKRES() As Integer
            Get
                Return CType(Me(Me.tablekolvakres.ID_VAKRESColumn),Integer)
            End Get
            Set
                Me(Me.tablekolvakres.ID_VAKRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPP() As Integer
            Get
                Return CType(Me(Me.tablekolvakres.NPPColumn),Integer)
            End Get
            Set
                Me(Me.tablekolvakres.NPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REC_TYPE() As Integer
            Get
                Return CType(Me(Me.tablekolvakres.REC_TYPEColumn),Integer)
            End Get
            Set
                Me(Me.tablekolvakres.REC_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_SVED() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekolvakres.DATE_SVEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_SVED' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekolvakres.DATE_SVEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOLVAK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekolvakres.KOLVAKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOLVAK' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekolvakres.KOLVAKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOLRES() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekolvakres.KOLRESColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOLRES' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekolvakres.KOLRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODPROF() As String
            Get
                Try 
                    Return CType(Me(Me.tablekolvakres.CODPROFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODPROF' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekolvakres.CODPROFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROF_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablekolvakres.PROF_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROF_NAME' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekolvakres.PROF_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIM() As String
            Get
                Try 
                    Return CType(Me(Me.tablekolvakres.PRIMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIM' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekolvakres.PRIMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekolvakres.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekolvakres.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As Long
            Get
                Return CType(Me(Me.tablekolvakres.LINE_VERColumn),Long)
            End Get
            Set
                Me(Me.tablekolvakres.LINE_VERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_SVEDNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.DATE_SVEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_SVEDNull()
            Me(Me.tablekolvakres.DATE_SVEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOLVAKNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.KOLVAKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOLVAKNull()
            Me(Me.tablekolvakres.KOLVAKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOLRESNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.KOLRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOLRESNull()
            Me(Me.tablekolvakres.KOLRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODPROFNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.CODPROFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODPROFNull()
            Me(Me.tablekolvakres.CODPROFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROF_NAMENull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.PROF_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROF_NAMENull()
            Me(Me.tablekolvakres.PROF_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRIMNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.PRIMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRIMNull()
            Me(Me.tablekolvakres.PRIMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.DATEIZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZNull()
            Me(Me.tablekolvakres.DATEIZColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class datesvedRow
        Inherits Global.System.Data.DataRow
        
        Private tabledatesved As datesvedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledatesved = CType(Me.Table,datesvedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_SEL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledatesved.FL_SELColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FL_SEL' in table 'datesved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatesved.FL_SELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_SVED() As Date
            Get
                Return CType(Me(Me.tabledatesved.DATE_SVEDColumn),Date)
            End Get
            Set
                Me(Me.tabledatesved.DATE_SVEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledatesved.KOLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOL' in table 'datesved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatesved.KOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REC_TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledatesved.REC_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REC_TYPE' in table 'datesved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatesved.REC_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SELBUTTON() As String
            Get
                Try 
                    Return CType(Me(Me.tabledatesved.SELBUTTONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SELBUTTON' in table 'datesved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledatesved.SELBUTTONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFL_SELNull() As Boolean
            Return Me.IsNull(Me.tabledatesved.FL_SELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFL_SELNull()
            Me(Me.tabledatesved.FL_SELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOLNull() As Boolean
            Return Me.IsNull(Me.tabledatesved.KOLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOLNull()
            Me(Me.tabledatesved.KOLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREC_TYPENull() As Boolean
            Return Me.IsNull(Me.tabledatesved.REC_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREC_TYPENull()
            Me(Me.tabledatesved.REC_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSELBUTTONNull() As Boolean
            Return Me.IsNull(Me.tabledatesved.SELBUTTONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSELBUTTONNull()
            Me(Me.tabledatesved.SELBUTTONColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class koldatsvedRow
        Inherits Global.System.Data.DataRow
        
        Private tablekoldatsved As koldatsvedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekoldatsved = CType(Me.Table,koldatsvedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_DATESVED() As Integer
            Get
                Return CType(Me(Me.tablekoldatsved.ID_DATESVEDColumn),Integer)
            End Get
            Set
                Me(Me.tablekoldatsved.ID_DATESVEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPP() As Integer
            Get
                Return CType(Me(Me.tablekoldatsved.NPPColumn),Integer)
            End Get
            Set
                Me(Me.tablekoldatsved.NPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_SVED() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekoldatsved.DATE_SVEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_SVED' in table 'koldatsved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekoldatsved.DATE_SVEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REC_TYPE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekoldatsved.REC_TYPEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REC_TYPE' in table 'koldatsved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekoldatsved.REC_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekoldatsved.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'koldatsved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekoldatsved.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As Long
            Get
                Return CType(Me(Me.tablekoldatsved.LINE_VERColumn),Long)
            End Get
            Set
                Me(Me.tablekoldatsved.LINE_VERColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
