Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kartpouRow
        Inherits Global.System.Data.DataRow
        
        Private tablekartpou As kartpouDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekartpou = CType(Me.Table,kartpouDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPP() As Integer
            Get
                Return CType(Me(Me.tablekartpou.NPPColumn),Integer)
            End Get
            Set
                Me(Me.tablekartpou.NPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property uid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.uidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uid' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.uidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property namepol() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.namepolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'namepol' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.namepolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property namekr() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.namekrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'namekr' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.namekrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property viddejt() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.viddejtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'viddejt' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.viddejtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _region() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.regionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'region' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.regionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gorod() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.gorodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gorod' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.gorodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fax' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property familyk() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.familykColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'familyk' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.familykColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property namek() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.namekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'namek' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.namekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property otchk() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.otchkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'otchk' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.otchkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property phonek() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.phonekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'phonek' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.phonekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mobilk() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.mobilkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mobilk' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.mobilkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailk() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.emailkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailk' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.emailkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rnn() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.rnnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rnn' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.rnnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property outnum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.outnumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'outnum' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.outnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adrwww() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.adrwwwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adrwww' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.adrwwwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descript() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.descriptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descript' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.descriptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dateiz() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.dateizColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateiz' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.dateizColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datebeg() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.datebegColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datebeg' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.datebegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pou_type() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.pou_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pou_type' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.pou_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fairgrounds() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.fairgroundsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fairgrounds' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.fairgroundsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property icq() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.icqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'icq' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.icqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property agent() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.agentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agent' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.agentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skype() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.skypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'skype' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.skypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fl_visible() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.fl_visibleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fl_visible' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.fl_visibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As Long
            Get
                Return CType(Me(Me.tablekartpou.LINE_VERColumn),Long)
            End Get
            Set
                Me(Me.tablekartpou.LINE_VERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsuidNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.uidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetuidNull()
            Me(Me.tablekartpou.uidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnamepolNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.namepolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnamepolNull()
            Me(Me.tablekartpou.namepolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnamekrNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.namekrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnamekrNull()
            Me(Me.tablekartpou.namekrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsviddejtNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.viddejtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetviddejtNull()
            Me(Me.tablekartpou.viddejtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_regionNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.regionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_regionNull()
            Me(Me.tablekartpou.regionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgorodNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.gorodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgorodNull()
            Me(Me.tablekartpou.gorodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddressNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddressNull()
            Me(Me.tablekartpou.addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfaxNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.faxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfaxNull()
            Me(Me.tablekartpou.faxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfamilykNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.familykColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfamilykNull()
            Me(Me.tablekartpou.familykColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnamekNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.namekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnamekNull()
            Me(Me.tablekartpou.namekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsotchkNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.otchkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetotchkNull()
            Me(Me.tablekartpou.otchkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsphonekNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.phonekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetphonekNull()
            Me(Me.tablekartpou.phonekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmobilkNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.mobilkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmobilkNull()
            Me(Me.tablekartpou.mobilkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailkNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.emailkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailkNull()
            Me(Me.tablekartpou.emailkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrnnNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.rnnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrnnNull()
            Me(Me.tablekartpou.rnnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoutnumNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.outnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoutnumNull()
            Me(Me.tablekartpou.outnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsadrwwwNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.adrwwwColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetadrwwwNull()
            Me(Me.tablekartpou.adrwwwColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.descriptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptNull()
            Me(Me.tablekartpou.descriptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdateizNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.dateizColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdateizNull()
            Me(Me.tablekartpou.dateizColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatebegNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.datebegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatebegNull()
            Me(Me.tablekartpou.datebegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispou_typeNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.pou_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpou_typeNull()
            Me(Me.tablekartpou.pou_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfairgroundsNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.fairgroundsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfairgroundsNull()
            Me(Me.tablekartpou.fairgroundsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsicqNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.icqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeticqNull()
            Me(Me.tablekartpou.icqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsagentNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.agentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetagentNull()
            Me(Me.tablekartpou.agentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsskypeNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.skypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetskypeNull()
            Me(Me.tablekartpou.skypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfl_visibleNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.fl_visibleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfl_visibleNull()
            Me(Me.tablekartpou.fl_visibleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class kartorgRow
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
        Public Property uid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.uidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uid' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.uidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property namepol() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.namepolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'namepol' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.namepolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property namekr() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.namekrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'namekr' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.namekrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property viddejt() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.viddejtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'viddejt' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.viddejtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _region() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.regionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'region' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.regionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gorod() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.gorodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gorod' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.gorodColumn) = value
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
        Public Property fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fax' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property familyk() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.familykColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'familyk' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.familykColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property namek() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.namekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'namek' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.namekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property otchk() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.otchkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'otchk' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.otchkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property phonek() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.phonekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'phonek' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.phonekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mobilk() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.mobilkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mobilk' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.mobilkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailk() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.emailkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailk' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.emailkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rnn() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.rnnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rnn' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.rnnColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
