Partial Public Class DS_TORTEDEX
    Inherits Global.System.Data.DataSet

    Partial Public Class uchet_infoRow
        Inherits Global.System.Data.DataRow

        Private tableuchet_info As uchet_infoDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property namek() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.namekColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'namek' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.namekColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property otchk() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.otchkColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'otchk' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.otchkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property phonek() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.phonekColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'phonek' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.phonekColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property mobilk() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.mobilkColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mobilk' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.mobilkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property emailk() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.emailkColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailk' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.emailkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rnn() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.rnnColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rnn' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.rnnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property outnum() As Integer
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.outnumColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'outnum' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableuchet_info.outnumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property adrwww() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.adrwwwColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adrwww' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.adrwwwColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property descript() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.descriptColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descript' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.descriptColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property dateiz() As Date
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.dateizColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateiz' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableuchet_info.dateizColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property datebeg() As Date
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.datebegColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datebeg' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableuchet_info.datebegColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property pou_type() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.pou_typeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pou_type' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.pou_typeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property fairgrounds() As Integer
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.fairgroundsColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fairgrounds' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableuchet_info.fairgroundsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property icq() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.icqColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'icq' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.icqColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property agent() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.agentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agent' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.agentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property skype() As String
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.skypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'skype' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableuchet_info.skypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property fl_visible() As Integer
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.fl_visibleColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fl_visible' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableuchet_info.fl_visibleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LINE_VER() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableuchet_info.LINE_VERColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINE_VER' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableuchet_info.LINE_VERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsuidNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.uidColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetuidNull()
            Me(Me.tableuchet_info.uidColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsnamepolNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.namepolColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetnamepolNull()
            Me(Me.tableuchet_info.namepolColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsnamekrNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.namekrColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetnamekrNull()
            Me(Me.tableuchet_info.namekrColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsviddejtNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.viddejtColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetviddejtNull()
            Me(Me.tableuchet_info.viddejtColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_regionNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.regionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_regionNull()
            Me(Me.tableuchet_info.regionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsgorodNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.gorodColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetgorodNull()
            Me(Me.tableuchet_info.gorodColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsaddressNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.addressColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetaddressNull()
            Me(Me.tableuchet_info.addressColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsfaxNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.faxColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetfaxNull()
            Me(Me.tableuchet_info.faxColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsfamilykNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.familykColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetfamilykNull()
            Me(Me.tableuchet_info.familykColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsnamekNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.namekColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetnamekNull()
            Me(Me.tableuchet_info.namekColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsotchkNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.otchkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetotchkNull()
            Me(Me.tableuchet_info.otchkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsphonekNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.phonekColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetphonekNull()
            Me(Me.tableuchet_info.phonekColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsmobilkNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.mobilkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetmobilkNull()
            Me(Me.tableuchet_info.mobilkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsemailkNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.emailkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetemailkNull()
            Me(Me.tableuchet_info.emailkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsrnnNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.rnnColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetrnnNull()
            Me(Me.tableuchet_info.rnnColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsoutnumNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.outnumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetoutnumNull()
            Me(Me.tableuchet_info.outnumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsadrwwwNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.adrwwwColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetadrwwwNull()
            Me(Me.tableuchet_info.adrwwwColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdescriptNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.descriptColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdescriptNull()
            Me(Me.tableuchet_info.descriptColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdateizNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.dateizColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdateizNull()
            Me(Me.tableuchet_info.dateizColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdatebegNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.datebegColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdatebegNull()
            Me(Me.tableuchet_info.datebegColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispou_typeNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.pou_typeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpou_typeNull()
            Me(Me.tableuchet_info.pou_typeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsfairgroundsNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.fairgroundsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetfairgroundsNull()
            Me(Me.tableuchet_info.fairgroundsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsicqNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.icqColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SeticqNull()
            Me(Me.tableuchet_info.icqColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsagentNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.agentColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetagentNull()
            Me(Me.tableuchet_info.agentColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsskypeNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.skypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetskypeNull()
            Me(Me.tableuchet_info.skypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isfl_visibleNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.fl_visibleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setfl_visibleNull()
            Me(Me.tableuchet_info.fl_visibleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLINE_VERNull() As Boolean
            Return Me.IsNull(Me.tableuchet_info.LINE_VERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLINE_VERNull()
            Me(Me.tableuchet_info.LINE_VERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class modresregRow
        Inherits Global.System.Data.DataRow

        Private tablemodresreg As modresregDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemodresreg = CType(Me.Table, modresregDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NPP() As Integer
            Get
                Return CType(Me(Me.tablemodresreg.NPPColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablemodresreg.NPPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FAM() As String
            Get
                Try
                    Return CType(Me(Me.tablemodresreg.FAMColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAM' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemodresreg.FAMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IM() As String
            Get
                Try
                    Return CType(Me(Me.tablemodresreg.IMColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IM' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemodresreg.IMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OT() As String
            Get
                Try
                    Return CType(Me(Me.tablemodresreg.OTColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemodresreg.OTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property POL() As String
            Get
                Try
                    Return CType(Me(Me.tablemodresreg.POLColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POL' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemodresreg.POLColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DATERG() As Date
            Get
                Try
                    Return CType(Me(Me.tablemodresreg.DATERGColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATERG' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablemodresreg.DATERGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _REGION() As String
            Get
                Try
                    Return CType(Me(Me.tablemodresreg.REGIONColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGION' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemodresreg.REGIONColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GOROD() As String
            Get
                Try
                    Return CType(Me(Me.tablemodresreg.GORODColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GOROD' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemodresreg.GORODColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ADDRESS() As String
            Get
                Try
                    Return CType(Me(Me.tablemodresreg.ADDRESSColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDRESS' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemodresreg.ADDRESSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TEL() As String
            Get
                Try
                    Return CType(Me(Me.tablemodresreg.TELColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEL' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemodresreg.TELColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MOBIL() As String
            Get
                Try
                    Return CType(Me(Me.tablemodresreg.MOBILColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOBIL' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemodresreg.MOBILColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EMAIL() As String
            Get
                Try
                    Return CType(Me(Me.tablemodresreg.EMAILColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMAIL' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablemodresreg.EMAILColumn) = value
            End Set
        End Property

    End Class

End Class
