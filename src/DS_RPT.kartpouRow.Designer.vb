Option Strict Off
Option Explicit On

Partial Public Class DS_RPT
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kartpouRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PW() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.PWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PW' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.PWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_START() As Date
            Get
                Return CType(Me(Me.tablekartpou.DATE_STARTColumn),Date)
            End Get
            Set
                Me(Me.tablekartpou.DATE_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_END() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.DATE_ENDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_END' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.DATE_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYS() As String
            Get
                Return CType(Me(Me.tablekartpou.SYSColumn),String)
            End Get
            Set
                Me(Me.tablekartpou.SYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property url() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.urlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'url' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.urlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOP_INFO() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.DOP_INFOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOP_INFO' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.DOP_INFOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODCAT() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODCATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODCAT' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODCATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODATE() As String
            Get
                Return CType(Me(Me.tablekartpou.CODATEColumn),String)
            End Get
            Set
                Me(Me.tablekartpou.CODATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODUCH() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODUCHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODUCH' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODUCHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODCAT_UZ() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODCAT_UZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODCAT_UZ' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODCAT_UZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As ULong
            Get
                Return CType(Me(Me.tablekartpou.LINE_VERColumn),ULong)
            End Get
            Set
                Me(Me.tablekartpou.LINE_VERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODAB() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODAB' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_SEL() As Boolean
            Get
                Return CType(Me(Me.tablekartpou.FL_SELColumn),Boolean)
            End Get
            Set
                Me(Me.tablekartpou.FL_SELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_oked() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.name_okedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_oked' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.name_okedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_REGIONNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.REGIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_REGIONNull()
            Me(Me.tablekartpou.REGIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODVDEJAT2Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.CODVDEJAT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODVDEJAT2Null()
            Me(Me.tablekartpou.CODVDEJAT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODVDEJAT3Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.CODVDEJAT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODVDEJAT3Null()
            Me(Me.tablekartpou.CODVDEJAT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODVPOUNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.CODVPOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODVPOUNull()
            Me(Me.tablekartpou.CODVPOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHISL_RABNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.CHISL_RABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHISL_RABNull()
            Me(Me.tablekartpou.CHISL_RABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSTINDNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.POSTINDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSTINDNull()
            Me(Me.tablekartpou.POSTINDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADRESPOUNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.ADRESPOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADRESPOUNull()
            Me(Me.tablekartpou.ADRESPOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROOTDKADNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.PROOTDKADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROOTDKADNull()
            Me(Me.tablekartpou.PROOTDKADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODVIDOL1Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.CODVIDOL1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODVIDOL1Null()
            Me(Me.tablekartpou.CODVIDOL1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAMELY1Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.FAMELY1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAMELY1Null()
            Me(Me.tablekartpou.FAMELY1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTCHES1Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.OTCHES1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTCHES1Null()
            Me(Me.tablekartpou.OTCHES1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONE1ANull() As Boolean
            Return Me.IsNull(Me.tablekartpou.PHONE1AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONE1ANull()
            Me(Me.tablekartpou.PHONE1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONE1BNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.PHONE1BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONE1BNull()
            Me(Me.tablekartpou.PHONE1BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODVIDOL2Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.CODVIDOL2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODVIDOL2Null()
            Me(Me.tablekartpou.CODVIDOL2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAMELY2Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.FAMELY2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAMELY2Null()
            Me(Me.tablekartpou.FAMELY2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIME2Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.IME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIME2Null()
            Me(Me.tablekartpou.IME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTCHES2Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.OTCHES2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTCHES2Null()
            Me(Me.tablekartpou.OTCHES2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONE2ANull() As Boolean
            Return Me.IsNull(Me.tablekartpou.PHONE2AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONE2ANull()
            Me(Me.tablekartpou.PHONE2AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONE2BNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.PHONE2BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONE2BNull()
            Me(Me.tablekartpou.PHONE2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNull()
            Me(Me.tablekartpou.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE_MAILNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.E_MAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE_MAILNull()
            Me(Me.tablekartpou.E_MAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRIMNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.PRIMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRIMNull()
            Me(Me.tablekartpou.PRIMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.DATEIZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZNull()
            Me(Me.tablekartpou.DATEIZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRNNNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.RNNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRNNNull()
            Me(Me.tablekartpou.RNNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINFONull() As Boolean
            Return Me.IsNull(Me.tablekartpou.INFOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINFONull()
            Me(Me.tablekartpou.INFOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPR_AUTONull() As Boolean
            Return Me.IsNull(Me.tablekartpou.PR_AUTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPR_AUTONull()
            Me(Me.tablekartpou.PR_AUTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINETNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.INETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINETNull()
            Me(Me.tablekartpou.INETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOGINNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.LOGINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOGINNull()
            Me(Me.tablekartpou.LOGINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPWNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.PWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPWNull()
            Me(Me.tablekartpou.PWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_ENDNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.DATE_ENDColumn)
        End Function
        
    End Class
    
End Class
