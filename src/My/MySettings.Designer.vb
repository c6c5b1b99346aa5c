Option Strict On
Option Explicit On


Namespace My

<Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"), _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
Partial Friend NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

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

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("True")> _
    Public Property rabReadOrStop() As Boolean
        Get
            Return CType(Me("rabReadOrStop"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("rabReadOrStop") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property A01Nickname() As String
        Get
            Return CType(Me("A01Nickname"), String)
        End Get
        Set(ByVal value As String)
            Me("A01Nickname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property A02Nickname() As String
        Get
            Return CType(Me("A02Nickname"), String)
        End Get
        Set(ByVal value As String)
            Me("A02Nickname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property A03Nickname() As String
        Get
            Return CType(Me("A03Nickname"), String)
        End Get
        Set(ByVal value As String)
            Me("A03Nickname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property A04Nickname() As String
        Get
            Return CType(Me("A04Nickname"), String)
        End Get
        Set(ByVal value As String)
            Me("A04Nickname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property A05Nickname() As String
        Get
            Return CType(Me("A05Nickname"), String)
        End Get
        Set(ByVal value As String)
            Me("A05Nickname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property A06Nickname() As String
        Get
            Return CType(Me("A06Nickname"), String)
        End Get
        Set(ByVal value As String)
            Me("A06Nickname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property A07Nickname() As String
        Get
            Return CType(Me("A07Nickname"), String)
        End Get
        Set(ByVal value As String)
            Me("A07Nickname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property A08Nickname() As String
        Get
            Return CType(Me("A08Nickname"), String)
        End Get
        Set(ByVal value As String)
            Me("A08Nickname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property B01Nickname() As String
        Get
            Return CType(Me("B01Nickname"), String)
        End Get
        Set(ByVal value As String)
            Me("B01Nickname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property B02Nickname() As String
        Get
            Return CType(Me("B02Nickname"), String)
        End Get
        Set(ByVal value As String)
            Me("B02Nickname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property B03Nickname() As String
        Get
            Return CType(Me("B03Nickname"), String)
        End Get
        Set(ByVal value As String)
            Me("B03Nickname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property B04Nickname() As String
        Get
            Return CType(Me("B04Nickname"), String)
        End Get
        Set(ByVal value As String)
            Me("B04Nickname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property B05Nickname() As String
        Get
            Return CType(Me("B05Nickname"), String)
        End Get
        Set(ByVal value As String)
            Me("B05Nickname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property B06Nickname() As String
        Get
            Return CType(Me("B06Nickname"), String)
        End Get
        Set(ByVal value As String)
            Me("B06Nickname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property B07Nickname() As String
        Get
            Return CType(Me("B07Nickname"), String)
        End Get
        Set(ByVal value As String)
            Me("B07Nickname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property B08Nickname() As String
        Get
            Return CType(Me("B08Nickname"), String)
        End Get
        Set(ByVal value As String)
            Me("B08Nickname") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("True")> _
     Public Property UnitCOrF() As Boolean
        Get
            Return CType(Me("UnitCOrF"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("UnitCOrF") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("C:\NetTEMP 16")> _
    Public Property RecordDirectroy() As String
        Get
            Return CType(Me("RecordDirectroy"), String)
        End Get
        Set(ByVal value As String)
            Me("RecordDirectroy") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50")> _
    Public Property AUperA01() As Integer
        Get
            Return CType(Me("AUperA01"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("AUperA01") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50")> _
    Public Property AUperA02() As Integer
        Get
            Return CType(Me("AUperA02"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("AUperA02") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50")> _
    Public Property AUperA03() As Integer
        Get
            Return CType(Me("AUperA03"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("AUperA03") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50")> _
    Public Property AUperA04() As Integer
        Get
            Return CType(Me("AUperA04"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("AUperA04") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50")> _
    Public Property AUperA05() As Integer
        Get
            Return CType(Me("AUperA05"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("AUperA05") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50")> _
    Public Property AUperA06() As Integer
        Get
            Return CType(Me("AUperA06"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("AUperA06") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50")> _
    Public Property AUperA07() As Integer
        Get
            Return CType(Me("AUperA07"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("AUperA07") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("50")> _
    Public Property AUperA08() As Integer
        Get
            Return CType(Me("AUperA08"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("AUperA08") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ALowerA01() As Integer
        Get
            Return CType(Me("ALowerA01"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("ALowerA01") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ALowerA02() As Integer
        Get
            Return CType(Me("ALowerA02"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("ALowerA02") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ALowerA03() As Integer
        Get
            Return CType(Me("ALowerA03"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("ALowerA03") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ALowerA04() As Integer
        Get
            Return CType(Me("ALowerA04"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("ALowerA04") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ALowerA05() As Integer
        Get
            Return CType(Me("ALowerA05"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("ALowerA05") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ALowerA06() As Integer
        Get
            Return CType(Me("ALowerA06"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("ALowerA06") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ALowerA07() As Integer
        Get
            Return CType(Me("ALowerA07"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("ALowerA07") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ALowerA08() As Integer
        Get
            Return CType(Me("ALowerA08"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("ALowerA08") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("60")> _
    Public Property BUperB01() As Integer
        Get
            Return CType(Me("BUperB01"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BUperB01") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("60")> _
    Public Property BUperB02() As Integer
        Get
            Return CType(Me("BUperB02"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BUperB02") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("60")> _
    Public Property BUperB03() As Integer
        Get
            Return CType(Me("BUperB03"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BUperB03") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("60")> _
    Public Property BUperB04() As Integer
        Get
            Return CType(Me("BUperB04"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BUperB04") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("60")> _
    Public Property BUperB05() As Integer
        Get
            Return CType(Me("BUperB05"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BUperB05") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("60")> _
    Public Property BUperB06() As Integer
        Get
            Return CType(Me("BUperB06"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BUperB06") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("60")> _
    Public Property BUperB07() As Integer
        Get
            Return CType(Me("BUperB07"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BUperB07") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("60")> _
    Public Property BUperB08() As Integer
        Get
            Return CType(Me("BUperB08"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BUperB08") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property BLowerB01() As Integer
        Get
            Return CType(Me("BLowerB01"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BLowerB01") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property BLowerB02() As Integer
        Get
            Return CType(Me("BLowerB02"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BLowerB02") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property BLowerB03() As Integer
        Get
            Return CType(Me("BLowerB03"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BLowerB03") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property BLowerB04() As Integer
        Get
            Return CType(Me("BLowerB04"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BLowerB04") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property BLowerB05() As Integer
        Get
            Return CType(Me("BLowerB05"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BLowerB05") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property BLowerB06() As Integer
        Get
            Return CType(Me("BLowerB06"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BLowerB06") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property BLowerB07() As Integer
        Get
            Return CType(Me("BLowerB07"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BLowerB07") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property BLowerB08() As Integer
        Get
            Return CType(Me("BLowerB08"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("BLowerB08") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("\wav\notify.wav")> _
    Public Property AWaveFile() As String
        Get
            Return CType(Me("AWaveFile"), String)
        End Get
        Set(ByVal value As String)
            Me("AWaveFile") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("\wav\ok.wav")> _
    Public Property BWaveFile() As String
        Get
            Return CType(Me("BWaveFile"), String)
        End Get
        Set(ByVal value As String)
            Me("BWaveFile") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("C:\Windows\System32\notepad.exe")> _
    Public Property AExeFile() As String
        Get
            Return CType(Me("AExeFile"), String)
        End Get
        Set(ByVal value As String)
            Me("AExeFile") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("C:\Windows\System32\calc.exe")> _
    Public Property BExeFile() As String
        Get
            Return CType(Me("BExeFile"), String)
        End Get
        Set(ByVal value As String)
            Me("BExeFile") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property AlarmSound() As Boolean
        Get
            Return CType(Me("AlarmSound"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("AlarmSound") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property AlarmExecureFile() As Boolean
        Get
            Return CType(Me("AlarmExecureFile"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("AlarmExecureFile") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("False")> _
    Public Property AlarmSendMail() As Boolean
        Get
            Return CType(Me("AlarmSendMail"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("AlarmSendMail") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property MailSMTP() As String
        Get
            Return CType(Me("MailSMTP"), String)
        End Get
        Set(ByVal value As String)
            Me("MailSMTP") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property MailEmail() As String
        Get
            Return CType(Me("MailEmail"), String)
        End Get
        Set(ByVal value As String)
            Me("MailEmail") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property MailUserName() As String
        Get
            Return CType(Me("MailUserName"), String)
        End Get
        Set(ByVal value As String)
            Me("MailUserName") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property MailPassword() As String
        Get
            Return CType(Me("MailPassword"), String)
        End Get
        Set(ByVal value As String)
            Me("MailPassword") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property MailReciveEmail() As String
        Get
            Return CType(Me("MailReciveEmail"), String)
        End Get
        Set(ByVal value As String)
            Me("MailReciveEmail") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property MailSubjecPerfix() As String
        Get
            Return CType(Me("MailSubjecPerfix"), String)
        End Get
        Set(ByVal value As String)
            Me("MailSubjecPerfix") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property MailSendInterval() As Integer
        Get
            Return CType(Me("MailSendInterval"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("MailSendInterval") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("True")> _
    Public Property MailSendTypeSericeORLimite() As Boolean
        Get
            Return CType(Me("MailSendTypeSericeORLimite"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("MailSendTypeSericeORLimite") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("8")> _
    Public Property RecordInterval() As Integer
        Get
            Return CType(Me("RecordInterval"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("RecordInterval") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("8")> _
    Public Property readingInterval() As Integer
        Get
            Return CType(Me("readingInterval"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("readingInterval") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ErrorA01() As Double
        Get
            Return CType(Me("ErrorA01"), Double)
        End Get
        Set(ByVal value As Double)
            Me("ErrorA01") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ErrorA02() As Double
        Get
            Return CType(Me("ErrorA02"), Double)
        End Get
        Set(ByVal value As Double)
            Me("ErrorA02") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ErrorA03() As Double
        Get
            Return CType(Me("ErrorA03"), Double)
        End Get
        Set(ByVal value As Double)
            Me("ErrorA03") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ErrorA04() As Double
        Get
            Return CType(Me("ErrorA04"), Double)
        End Get
        Set(ByVal value As Double)
            Me("ErrorA04") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ErrorA05() As Double
        Get
            Return CType(Me("ErrorA05"), Double)
        End Get
        Set(ByVal value As Double)
            Me("ErrorA05") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ErrorA06() As Double
        Get
            Return CType(Me("ErrorA06"), Double)
        End Get
        Set(ByVal value As Double)
            Me("ErrorA06") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ErrorA07() As Double
        Get
            Return CType(Me("ErrorA07"), Double)
        End Get
        Set(ByVal value As Double)
            Me("ErrorA07") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ErrorB01() As Double
        Get
            Return CType(Me("ErrorB01"), Double)
        End Get
        Set(ByVal value As Double)
            Me("ErrorB01") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ErrorB02() As Double
        Get
            Return CType(Me("ErrorB02"), Double)
        End Get
        Set(ByVal value As Double)
            Me("ErrorB02") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ErrorB03() As Double
        Get
            Return CType(Me("ErrorB03"), Double)
        End Get
        Set(ByVal value As Double)
            Me("ErrorB03") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ErrorB04() As Double
        Get
            Return CType(Me("ErrorB04"), Double)
        End Get
        Set(ByVal value As Double)
            Me("ErrorB04") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ErrorB05() As Double
        Get
            Return CType(Me("ErrorB05"), Double)
        End Get
        Set(ByVal value As Double)
            Me("ErrorB05") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ErrorB06() As Double
        Get
            Return CType(Me("ErrorB06"), Double)
        End Get
        Set(ByVal value As Double)
            Me("ErrorB06") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ErrorB07() As Double
        Get
            Return CType(Me("ErrorB07"), Double)
        End Get
        Set(ByVal value As Double)
            Me("ErrorB07") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ErrorB08() As Double
        Get
            Return CType(Me("ErrorB08"), Double)
        End Get
        Set(ByVal value As Double)
            Me("ErrorB08") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property ErrorA08() As Double
        Get
            Return CType(Me("ErrorA08"), Double)
        End Get
        Set(ByVal value As Double)
            Me("ErrorA08") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("True")> _
    Public Property firstRunProgramer() As Boolean
        Get
            Return CType(Me("firstRunProgramer"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("firstRunProgramer") = value
        End Set
    End Property
End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.NetTEMP16.My.MySettings
            Get
                Return Global.NetTEMP16.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
