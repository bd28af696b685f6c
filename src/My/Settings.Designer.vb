Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\WORK\SourceSafe\DALRETRO\DalreTro" & _ 
            ".MDB")>  _
        Public ReadOnly Property DalreTroConnectionString() As String
            Get
                Return CType(Me("DalreTroConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("server=db.example;User Id=root;password=YOUR_PASSWORD;Persist Security Info=True;da"& _ 
            "tabase=dalretro;Character Set=utf8")>  _
        Public ReadOnly Property tortedex_elnolinConnectionString() As String
            Get
                Return CType(Me("tortedex_elnolinConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost/DalreTroService/DalreTro.asmx")>  _
        Public ReadOnly Property PelreTec_DalreTroService_DalreTro() As String
            Get
                Return CType(Me("PelreTec_DalreTroService_DalreTro"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://jobs.example/DalreTroService/DalreTro.asmx")>  _
        Public Property Service_Connection_path() As String
            Get
                Return CType(Me("Service_Connection_path"),String)
            End Get
            Set
                Me("Service_Connection_path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Service_Connection_user() As String
            Get
                Return CType(Me("Service_Connection_user"),String)
            End Get
            Set
                Me("Service_Connection_user") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("90")>  _
        Public Property CommandTimeoutSetting() As Integer
            Get
                Return CType(Me("CommandTimeoutSetting"),Integer)
            End Get
            Set
                Me("CommandTimeoutSetting") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("server=db.example;"& _ 
            "User Id"& _ 
            "=root;Persist Security Info=True;database=kadinternet;Character Set=utf8"& _ 
            ";password=YOUR_PASSWORD")>  _
        Public ReadOnly Property kadinternetConnectionString() As String
            Get
                Return CType(Me("kadinternetConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("server=db.example;User Id=root;password=YOUR_PASSWORD;Persist Security Info=True;da" & _ 
            "tabase=kadinternet")>  _
        Public ReadOnly Property kadinternetConnectionString1() As String
            Get
                Return CType(Me("kadinternetConnectionString1"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost/ReportS"& _ 
            "erver/Pages/ReportViewer.aspx?%2f%d0%a0%d0%b5%d0%b7%d1%8e%d0%bc%d0%b5+%d0%b8+%d"& _ 
            "0%b2%d0%b0%d0%ba%d0%b0%d0%bd%d1%81%d0%b8%d0%b8+%d0%b8%d0%b7+%d0%b8%d0%bd%d1%82%d"& _ 
            "0%b5%d1%80%d0%bd%d0%b5%d1%82")>  _
        Public Property Service_Report_Server() As String
            Get
                Return CType(Me("Service_Report_Server"),String)
            End Get
            Set
                Me("Service_Report_Server") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("server=db.example;"& _ 
            "User "& _ 
            "Id=root;password=YOUR_PASSWORD;Persist Security Info=True;database=kadinternet;Ch"& _ 
            "aracter Set=utf8")>  _
        Public ReadOnly Property kadinternetConnectionString2() As String
            Get
                Return CType(Me("kadinternetConnectionString2"),String)
            End Get
        End Property
        
        Public WriteOnly Property Set_DalreTro_ConnectionString() As String
            Set
                Me("DalreTroConnectionString") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.PelreTec.My.MySettings
            Get
                Return Global.PelreTec.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
