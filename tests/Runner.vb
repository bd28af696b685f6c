Imports System.Configuration
Imports System.Reflection
Imports System.Threading

''' <summary>Marks a public method of a public class as a test.</summary>
<AttributeUsage(AttributeTargets.Method)> _
Public Class TestAttribute
    Inherits Attribute
End Class

''' <summary>Assertions: a failed check throws, and the runner reports the message.</summary>
Public Module Check
    Public Sub That(ByVal condition As Boolean, ByVal message As String)
        If Not condition Then Throw New CheckFailedException(message)
    End Sub

    Public Sub Equal(ByVal expected As Object, ByVal actual As Object, ByVal message As String)
        Dim same As Boolean
        Try
            same = Object.Equals(expected, actual) OrElse _
                (expected IsNot Nothing AndAlso actual IsNot Nothing AndAlso Not IsDBNull(expected) AndAlso Not IsDBNull(actual) AndAlso CBool(expected = actual))
        Catch
            same = False
        End Try
        If Not same Then Throw New CheckFailedException(message & ": expected [" & Shown(expected) & "], got [" & Shown(actual) & "]")
    End Sub

    Private Function Shown(ByVal value As Object) As String
        If value Is Nothing Then Return "Nothing"
        If IsDBNull(value) Then Return "DBNull"
        Return value.ToString()
    End Function
End Module

Public Class CheckFailedException
    Inherits Exception
    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub
End Class

''' <summary>
''' Runs every <Test> method of the public classes in this assembly, one after another on this STA
''' thread, and prints PASS/FAIL lines and then "N passed, N failed". An argument runs only the tests
''' whose name contains it. Exit code 1 when a test failed.
''' </summary>
Public Module Runner
    Private Const TIMEOUT_SECONDS As Integer = 180

    Private m_Passed As Integer
    Private m_Failed As Integer
    Private m_Current As String
    Private m_Started As DateTime

    <STAThread()> _
    Public Sub Main(ByVal args() As String)
        ' Relative paths in the settings (the local database file) are read from the program's folder.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        ApplyUserSettings()

        Dim watchdog As New Thread(AddressOf Watch)
        watchdog.IsBackground = True
        watchdog.Start()

        Dim tests As New List(Of MethodInfo)
        For Each t As Type In Assembly.GetExecutingAssembly().GetTypes().OrderBy(Function(x) x.FullName)
            If Not (t.IsClass AndAlso t.IsPublic AndAlso Not t.IsAbstract) Then Continue For
            For Each m As MethodInfo In t.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).OrderBy(Function(x) x.MetadataToken)
                If m.GetCustomAttributes(GetType(TestAttribute), False).Length = 0 Then Continue For
                Dim name As String = t.Name & "." & m.Name
                If args.Length > 0 AndAlso name.IndexOf(args(0), StringComparison.OrdinalIgnoreCase) < 0 Then Continue For
                tests.Add(m)
            Next
        Next

        For Each m As MethodInfo In tests
            Dim name As String = m.DeclaringType.Name & "." & m.Name
            m_Started = DateTime.Now
            m_Current = name
            Try
                m.Invoke(Activator.CreateInstance(m.DeclaringType), Nothing)
                Console.WriteLine("PASS " & name)
                m_Passed += 1
            Catch ex As Exception
                Dim inner As Exception = ex
                If TypeOf inner Is TargetInvocationException AndAlso inner.InnerException IsNot Nothing Then inner = inner.InnerException
                Dim kind As String = If(TypeOf inner Is CheckFailedException, "", inner.GetType().Name & ": ")
                Console.WriteLine("FAIL " & name & ": " & kind & inner.Message)
                If Not TypeOf inner Is CheckFailedException AndAlso inner.StackTrace IsNot Nothing Then
                    Console.WriteLine(String.Join(vbLf, inner.StackTrace.Split(CChar(vbLf)).Take(8)))
                End If
                m_Failed += 1
            End Try
            m_Current = Nothing
        Next
        Finish()
    End Sub

    ' Ends the process without running finalizers: under Mono a form's finalizer run at exit can throw
    ' (the X11 connection is gone by then) and turn the exit code into 255.
    Private Declare Sub ExitProcess Lib "libc" Alias "_exit" (ByVal status As Integer)

    Private Sub Finish()
        Console.WriteLine(m_Passed & " passed, " & m_Failed & " failed")
        Console.Out.Flush()
        Console.Error.Flush()
        ExitProcess(If(m_Failed > 0, 1, 0))
    End Sub

    ''' <summary>A test that waits longer than the limit (for example on a modal message box) fails the run.</summary>
    Private Sub Watch()
        Do
            Thread.Sleep(1000)
            Dim name As String = m_Current
            If name IsNot Nothing AndAlso DateTime.Now.Subtract(m_Started).TotalSeconds > TIMEOUT_SECONDS Then
                Console.WriteLine("FAIL " & name & ": no end after " & TIMEOUT_SECONDS & " seconds (a modal window left open?); the tests after it did not run")
                m_Failed += 1
                Finish()
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Mono's settings provider reads the user-scoped settings of the config file as their default values
    ''' (it drops them when it merges the per-user level), so they are set here from this exe's config.
    ''' </summary>
    Private Sub ApplyUserSettings()
        Dim settings As Global.PelreTec.My.MySettings = Global.PelreTec.My.MySettings.Default
        Dim section As ClientSettingsSection = TryCast(ConfigurationManager.GetSection("userSettings/PelreTec.My.MySettings"), ClientSettingsSection)
        If section Is Nothing Then Exit Sub
        For Each element As SettingElement In section.Settings
            Dim prop As SettingsProperty = settings.Properties(element.Name)
            If prop Is Nothing OrElse element.Value.ValueXml Is Nothing Then Continue For
            settings(element.Name) = ComponentModel.TypeDescriptor.GetConverter(prop.PropertyType).ConvertFromInvariantString(element.Value.ValueXml.InnerText)
        Next
    End Sub
End Module
