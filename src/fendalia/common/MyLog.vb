' Writes log4net entries at five levels on two channels, system and user, each configured from its
' own XML file. Before every entry the method reloads log4net from its channel's file. Most
' methods name the logger after the calling thread through LoggerDelThread; SystemInfo and
' UserDebug use the Chiamante argument as the logger name instead, so the levels and appenders in
' force for them come from the entries for that name.
Imports log4net
Imports log4net.Config
Imports System.IO

Namespace ContactNet.fendalia.common
Public Class MyLog


    ''' <summary>
    ''' Relative paths resolve against the process's current directory, which need not be the
    ''' executable's folder.
    ''' </summary>
    Private Const SystemConfigurationFile As String = "ConfigurationFiles/SystemLog4Net.config"
    Private Const UserConfigurationFile As String = "ConfigurationFiles/UserLog4Net.config"

    ''' <summary>
    ''' The logger named by the current thread's name, or by this class's name for a thread that has
    ''' none, so the levels and appenders that apply depend on that name.
    ''' </summary>
    Private Shared Function LoggerDelThread() As log4net.ILog
        Return log4net.LogManager.GetLogger(If(System.Threading.Thread.CurrentThread.Name, GetType(MyLog).FullName))
    End Function

    Public Shared Sub SystemDebug(ByVal Chiamante As String, ByVal Messaggio As String, Optional ByVal Eccezione As Exception = Nothing)
        ' The configuration file is read again on every call, so edits to it take effect on the
        ' next entry.
        log4net.Config.XmlConfigurator.Configure(New System.IO.FileInfo(SystemConfigurationFile))
        LoggerDelThread().Debug(Messaggio, Eccezione)
    End Sub

    Public Shared Sub SystemInfo(ByVal Chiamante As String, ByVal Messaggio As String, Optional ByVal Eccezione As Exception = Nothing)
        log4net.Config.XmlConfigurator.Configure(New System.IO.FileInfo(SystemConfigurationFile))
        ' The logger is named by Chiamante here, not by the thread name.
        log4net.LogManager.GetLogger(Chiamante).Info(Messaggio, Eccezione)
    End Sub

    Public Shared Sub SystemWarnig(ByVal Chiamante As String, ByVal Messaggio As String, Optional ByVal Eccezione As Exception = Nothing)
        log4net.Config.XmlConfigurator.Configure(New System.IO.FileInfo(SystemConfigurationFile))
        ' Eccezione is optional and is passed through as Nothing when omitted, so log4net records
        ' the message alone.
        LoggerDelThread().Warn(Messaggio, Eccezione)
    End Sub

    Public Shared Sub SystemError(ByVal Chiamante As String, ByVal Messaggio As String, Optional ByVal Eccezione As Exception = Nothing)
        log4net.Config.XmlConfigurator.Configure(New System.IO.FileInfo(SystemConfigurationFile))
        LoggerDelThread().Error(Messaggio, Eccezione)
    End Sub

    Public Shared Sub SystemFatal(ByVal Chiamante As String, ByVal Messaggio As String, Optional ByVal Eccezione As Exception = Nothing)
        log4net.Config.XmlConfigurator.Configure(New System.IO.FileInfo(SystemConfigurationFile))
        LoggerDelThread().Fatal(Messaggio, Eccezione)
    End Sub

    Public Shared Sub UserDebug(ByVal Chiamante As String, ByVal Messaggio As String, Optional ByVal Eccezione As Exception = Nothing)
        log4net.Config.XmlConfigurator.Configure(New System.IO.FileInfo(UserConfigurationFile))
        ' Named by Chiamante like SystemInfo, unlike the other user-channel methods, which go
        ' through LoggerDelThread.
        log4net.LogManager.GetLogger(Chiamante).Debug(Messaggio, Eccezione)
    End Sub

    Public Shared Sub UserInfo(ByVal Chiamante As String, ByVal Messaggio As String, Optional ByVal Eccezione As Exception = Nothing)
        log4net.Config.XmlConfigurator.Configure(New System.IO.FileInfo(UserConfigurationFile))
        ' Uses the user configuration file, so the same thread-named logger can send entries to
        ' different appenders than the system methods do.
        LoggerDelThread().Info(Messaggio, Eccezione)
    End Sub

    Public Shared Sub UserWarnig(ByVal Chiamante As String, ByVal Messaggio As String, Optional ByVal Eccezione As Exception = Nothing)
        log4net.Config.XmlConfigurator.Configure(New System.IO.FileInfo(UserConfigurationFile))
        LoggerDelThread().Warn(Messaggio, Eccezione)
    End Sub

    Public Shared Sub UserError(ByVal Chiamante As String, ByVal Messaggio As String, Optional ByVal Eccezione As Exception = Nothing)
        log4net.Config.XmlConfigurator.Configure(New System.IO.FileInfo(UserConfigurationFile))
        LoggerDelThread().Error(Messaggio, Eccezione)
    End Sub

    Public Shared Sub UserFatal(ByVal Chiamante As String, ByVal Messaggio As String, Optional ByVal Eccezione As Exception = Nothing)
        log4net.Config.XmlConfigurator.Configure(New System.IO.FileInfo(UserConfigurationFile))
        LoggerDelThread().Fatal(Messaggio, Eccezione)
    End Sub

End Class
End Namespace
