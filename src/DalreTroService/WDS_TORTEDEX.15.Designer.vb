Option Strict Off
Option Explicit On

Namespace DalreTroService
Partial Public Class WDS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    Partial Public Class archiv_vacRow
        Inherits Global.System.Data.DataRow
        
        Private tablearchiv_vac As archiv_vacDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oplatafrom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.oplatafromColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oplatafrom' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.oplatafromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oplatato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.oplatatoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oplatato' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.oplatatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kolvak() As Integer
            Get
                Return CType(Me(Me.tablearchiv_vac.kolvakColumn),Integer)
            End Get
            Set
                Me(Me.tablearchiv_vac.kolvakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property obraz() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.obrazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obraz' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.obrazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stag() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.stagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stag' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.stagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nac() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.nacColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nac' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.nacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.polColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pol' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.polColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vozrastfrom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.vozrastfromColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vozrastfrom' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.vozrastfromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vozrastto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.vozrasttoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vozrastto' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.vozrasttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dolg_obyaz() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.dolg_obyazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dolg_obyaz' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.dolg_obyazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dolg_znat() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.dolg_znatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dolg_znat' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.dolg_znatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property treb_kval() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.treb_kvalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'treb_kval' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.treb_kvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_add() As Date
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.date_addColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_add' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.date_addColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_end() As Date
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.date_endColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_end' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.date_endColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fl_bolashak() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.fl_bolashakColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fl_bolashak' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.fl_bolashakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oldspec_gr() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.oldspec_grColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oldspec_gr' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.oldspec_grColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oldspec_pgr() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.oldspec_pgrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oldspec_pgr' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.oldspec_pgrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oldspec_sp() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.oldspec_spColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oldspec_sp' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.oldspec_spColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_SPEC() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.COD_SPECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_SPEC' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.COD_SPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_KVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.COD_KVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_KVAL' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.COD_KVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_KVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.NAME_KVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_KVAL' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.NAME_KVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_SUBSP() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.NAME_SUBSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_SUBSP' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.NAME_SUBSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_VO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.FL_VOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FL_VO' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.FL_VOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stagspec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.stagspecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stagspec' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.stagspecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property notinquiry() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.notinquiryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'notinquiry' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.notinquiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property urobr() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.urobrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'urobr' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.urobrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As Long
            Get
                Return CType(Me(Me.tablearchiv_vac.LINE_VERColumn),Long)
            End Get
            Set
                Me(Me.tablearchiv_vac.LINE_VERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property url() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.urlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'url' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.urlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property show_count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.show_countColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'show_count' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.show_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pou_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.pou_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pou_name' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.pou_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prof_name() As String
            Get
                Return CType(Me(Me.tablearchiv_vac.prof_nameColumn),String)
            End Get
            Set
                Me(Me.tablearchiv_vac.prof_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stag_let() As Long
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.stag_letColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stag_let' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.stag_letColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stag_mes() As Long
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.stag_mesColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stag_mes' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.stag_mesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_SEL() As Long
            Get
                Return CType(Me(Me.tablearchiv_vac.FL_SELColumn),Long)
            End Get
            Set
                Me(Me.tablearchiv_vac.FL_SELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deKVAL() As String
            Get
                Return CType(Me(Me.tablearchiv_vac.deKVALColumn),String)
            End Get
            Set
                Me(Me.tablearchiv_vac.deKVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deSPEC() As String
            Get
                Return CType(Me(Me.tablearchiv_vac.deSPECColumn),String)
            End Get
            Set
                Me(Me.tablearchiv_vac.deSPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prod_hran() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.prod_hranColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prod_hran' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.prod_hranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pou_gorod() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.pou_gorodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pou_gorod' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.pou_gorodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pou_region() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.pou_regionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pou_region' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.pou_regionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsuidNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.uidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetuidNull()
            Me(Me.tablearchiv_vac.uidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPPNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.NPPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPPNull()
            Me(Me.tablearchiv_vac.NPPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsunidNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.unidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetunidNull()
            Me(Me.tablearchiv_vac.unidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodprofNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.codprofColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodprofNull()
            Me(Me.tablearchiv_vac.codprofColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsutprofNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.utprofColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetutprofNull()
            Me(Me.tablearchiv_vac.utprofColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsviddejtNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.viddejtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetviddejtNull()
            Me(Me.tablearchiv_vac.viddejtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgrafNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.grafColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgrafNull()
            Me(Me.tablearchiv_vac.grafColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdoljnostNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.doljnostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdoljnostNull()
            Me(Me.tablearchiv_vac.doljnostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplacerabNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.placerabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplacerabNull()
            Me(Me.tablearchiv_vac.placerabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IszanNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.zanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetzanNull()
            Me(Me.tablearchiv_vac.zanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoplatafromNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.oplatafromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoplatafromNull()
            Me(Me.tablearchiv_vac.oplatafromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoplatatoNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.oplatatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoplatatoNull()
            Me(Me.tablearchiv_vac.oplatatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobrazNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.obrazColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobrazNull()
            Me(Me.tablearchiv_vac.obrazColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstagNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.stagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstagNull()
            Me(Me.tablearchiv_vac.stagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnacNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.nacColumn)
        End Function
        
    End Class
    
End Class
End Namespace
