' Registers a Windows service that starts automatically under the LocalSystem account; the
' constructor builds a process installer and a service installer, then adds both to this
' installer's collection so they run together during install.
Imports System.ComponentModel
Imports System.Configuration.Install
Imports System.ServiceProcess

''' <summary>
''' InstallUtil runs installer classes marked with RunInstaller(True).
''' </summary>
<RunInstaller(True)>
Public NotInheritable Class ServiceHostInstaller
    Inherits Installer

    Private components As System.ComponentModel.IContainer

    Friend WithEvents ServiceProcessInstaller1 As ServiceProcessInstaller
    Friend WithEvents ServiceInstaller1 As ServiceInstaller

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        ' Base disposal runs whether or not disposing is true, after any owned components are
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.ServiceProcessInstaller1 = New ServiceProcessInstaller()
        Me.ServiceInstaller1 = New ServiceInstaller()
        '
        'ServiceProcessInstaller1
        '
        Me.ServiceProcessInstaller1.Account = ServiceAccount.LocalSystem
        Me.ServiceProcessInstaller1.Password = Nothing
        Me.ServiceProcessInstaller1.Username = Nothing
        '
        'ServiceInstaller1
        '
        Me.ServiceInstaller1.Description = "MonitorpackSNMP service"
        Me.ServiceInstaller1.DisplayName = "MonitorpackSNMP"
        Me.ServiceInstaller1.ServiceName = "MonitorpackSNMP"
        Me.ServiceInstaller1.StartType = ServiceStartMode.Automatic
        '
        'ServiceHostInstaller
        '
        Me.Installers.AddRange(New Installer() {Me.ServiceProcessInstaller1, Me.ServiceInstaller1})
    End Sub

    Private Sub ServiceInstaller1_AfterInstall(sender As Object, e As InstallEventArgs) Handles ServiceInstaller1.AfterInstall

    End Sub

    Private Sub ServiceProcessInstaller1_AfterInstall(sender As Object, e As InstallEventArgs) Handles ServiceProcessInstaller1.AfterInstall

    End Sub

End Class
