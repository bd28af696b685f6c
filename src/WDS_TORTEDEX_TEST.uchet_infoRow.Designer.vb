Option Strict Off
Option Explicit On

Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class uchet_infoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _region() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.regionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'region' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.regionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gorod() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.gorodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gorod' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.gorodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fax' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property familyk() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.familykColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'familyk' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.familykColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property namek() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.namekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'namek' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.namekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property otchk() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.otchkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'otchk' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.otchkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property phonek() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.phonekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'phonek' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.phonekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mobilk() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.mobilkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mobilk' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.mobilkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailk() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.emailkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailk' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.emailkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rnn() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.rnnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rnn' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.rnnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property outnum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.outnumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'outnum' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.outnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adrwww() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.adrwwwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adrwww' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.adrwwwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descript() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.descriptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descript' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.descriptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dateiz() As Date
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.dateizColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateiz' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.dateizColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datebeg() As Date
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.datebegColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datebeg' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.datebegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pou_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.pou_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pou_type' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.pou_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property icq() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.icqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'icq' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.icqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property agent() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.agentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agent' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.agentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skype() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.skypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'skype' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.skypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As Long
            Get
                Return CType(Me(Me.tableuchet_info.LINE_VERColumn),Long)
            End Get
            Set
                Me(Me.tableuchet_info.LINE_VERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property url() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.urlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'url' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.urlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fairgrounds() As Long
            Get
                Return CType(Me(Me.tableuchet_info.fairgroundsColumn),Long)
            End Get
            Set
                Me(Me.tableuchet_info.fairgroundsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fl_visible() As Long
            Get
                Return CType(Me(Me.tableuchet_info.fl_visibleColumn),Long)
            End Get
            Set
                Me(Me.tableuchet_info.fl_visibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_SEL() As Long
            Get
                Return CType(Me(Me.tableuchet_info.FL_SELColumn),Long)
            End Get
            Set
                Me(Me.tableuchet_info.FL_SELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property istochnpp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.istochnppColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'istochnpp' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.istochnppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property istochkr() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.istochkrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'istochkr' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.istochkrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property istochpol() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.istochpolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'istochpol' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.istochpolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avatar() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.avatarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avatar' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.avatarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsuidNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.uidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetuidNull()
            Me(Me.tableuchet_info.uidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnamepolNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.namepolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnamepolNull()
            Me(Me.tableuchet_info.namepolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnamekrNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.namekrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnamekrNull()
            Me(Me.tableuchet_info.namekrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsviddejtNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.viddejtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetviddejtNull()
            Me(Me.tableuchet_info.viddejtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_regionNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.regionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_regionNull()
            Me(Me.tableuchet_info.regionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgorodNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.gorodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgorodNull()
            Me(Me.tableuchet_info.gorodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddressNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddressNull()
            Me(Me.tableuchet_info.addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfaxNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.faxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfaxNull()
            Me(Me.tableuchet_info.faxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfamilykNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.familykColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfamilykNull()
            Me(Me.tableuchet_info.familykColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnamekNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.namekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnamekNull()
            Me(Me.tableuchet_info.namekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsotchkNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.otchkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetotchkNull()
            Me(Me.tableuchet_info.otchkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsphonekNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.phonekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetphonekNull()
            Me(Me.tableuchet_info.phonekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmobilkNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.mobilkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmobilkNull()
            Me(Me.tableuchet_info.mobilkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailkNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.emailkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailkNull()
            Me(Me.tableuchet_info.emailkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrnnNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.rnnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrnnNull()
            Me(Me.tableuchet_info.rnnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoutnumNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.outnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoutnumNull()
            Me(Me.tableuchet_info.outnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsadrwwwNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.adrwwwColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetadrwwwNull()
            Me(Me.tableuchet_info.adrwwwColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.descriptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptNull()
            Me(Me.tableuchet_info.descriptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdateizNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.dateizColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdateizNull()
            Me(Me.tableuchet_info.dateizColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatebegNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.datebegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatebegNull()
            Me(Me.tableuchet_info.datebegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispou_typeNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.pou_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpou_typeNull()
            Me(Me.tableuchet_info.pou_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsicqNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.icqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeticqNull()
            Me(Me.tableuchet_info.icqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsagentNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.agentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetagentNull()
            Me(Me.tableuchet_info.agentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsskypeNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.skypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetskypeNull()
            Me(Me.tableuchet_info.skypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsurlNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.urlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeturlNull()
            Me(Me.tableuchet_info.urlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsistochnppNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.istochnppColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetistochnppNull()
            Me(Me.tableuchet_info.istochnppColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsistochkrNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.istochkrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetistochkrNull()
            Me(Me.tableuchet_info.istochkrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsistochpolNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.istochpolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetistochpolNull()
            Me(Me.tableuchet_info.istochpolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavatarNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.avatarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavatarNull()
            Me(Me.tableuchet_info.avatarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class kadrvacRow
        Inherits Global.System.Data.DataRow
        
        Private tablekadrvac As kadrvacDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekadrvac = CType(Me.Table,kadrvacDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idvacansy() As Integer
            Get
                Return CType(Me(Me.tablekadrvac.idvacansyColumn),Integer)
            End Get
            Set
                Me(Me.tablekadrvac.idvacansyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property uid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.uidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uid' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.uidColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
