' A Windows Forms launcher whose buttons open Windows tools, control panel applets and management
' consoles through Process.Start; only the Chrome, Telegram and Settings handlers catch launch
' failures and show a message instead. On load it fills the version into the Version label and
' downloads a version list; if the running version is not listed, it offers to open a Telegram
' channel, and if the download or anything after it throws, it marks the label offline. The
' shutdown and reboot buttons ask for confirmation, then enable the shutdown privilege in the
' process token before calling ExitWindowsEx, and the Win32 declarations and EWX flags at the end
' serve that path.
Imports System.Net
Imports Microsoft.VisualBasic.MsgBoxStyle

Public Class EasyOP

    Private Sub PuUp_Click(sender As Object, e As EventArgs) Handles PuUp.Click
        Process.Start("Control.exe")
    End Sub

    Private Sub Gl_Click(sender As Object, e As EventArgs) Handles Gl.Click
        Try
            ' Any exception from starting the program, for example when it cannot be found, lands
            ' in the catch and becomes a message box.
            Process.Start("chrome.exe")
        Catch ex As Exception
            MsgBox("Google Chrome не установлен.", Critical)
        End Try
    End Sub

    Private Sub Dev_Click(sender As Object, e As EventArgs) Handles dev.Click
        Process.Start("devmgmt.msc")
    End Sub

    Private Sub Reedit_Click(sender As Object, e As EventArgs) Handles reedit.Click
        Process.Start("regedit.exe")
    End Sub

    Private Sub Firewall_Click(sender As Object, e As EventArgs) Handles firewall.Click
        ' The firewall applet is passed as an argument to control.exe rather than started
        ' directly.
        Process.Start("control.exe", "firewall.cpl")
    End Sub

    Private Sub Task_Click(sender As Object, e As EventArgs) Handles task.Click
        Process.Start("taskschd.msc")
    End Sub

    Private Sub del_Click(sender As Object, e As EventArgs) Handles del.Click
        Process.Start("appwiz.cpl")
    End Sub

    Private Sub serv_Click(sender As Object, e As EventArgs) Handles serv.Click
        Process.Start("services.msc")
    End Sub

    Private Sub tg_Click(sender As Object, e As EventArgs) Handles tg.Click
        Try
            Process.Start("tg://")
        Catch ex As Exception
            MsgBox("Telegram не установлен.", Critical)
        End Try
    End Sub

    Private Sub SplitContainer1_Panel2_Paint(sender As Object, e As PaintEventArgs) Handles SplitContainer1.Panel2.Paint

    End Sub

    Private Sub SplitContainer1_Panel1_Paint(sender As Object, e As PaintEventArgs) Handles SplitContainer1.Panel1.Paint

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.telbezo.example/developer")
    End Sub

    Private Sub dxd_Click(sender As Object, e As EventArgs) Handles dxd.Click
        Process.Start("dxdiag.exe")
    End Sub

    Private Sub msconfig_Click(sender As Object, e As EventArgs) Handles msconfig.Click
        ' Handled by MsconfigClass rather than a direct Process.Start like most buttons.
        MsconfigClass.keybd_event()
    End Sub

    Private Sub zvuk_Click(sender As Object, e As EventArgs) Handles zvuk.Click
        Process.Start("mmsys.cpl")
    End Sub

    Private Sub explorer_Click(sender As Object, e As EventArgs) Handles explorer.Click
        Process.Start("control.exe", "folders")
    End Sub

    Private Sub EasyOP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Replace leaves the text unchanged when the {ver} placeholder is absent from the label.
        Version.Text = Version.Text.Replace("{ver}", Application.ProductVersion)
        Try
            ' The flags are ORed so the HTTPS request may negotiate TLS 1.0, 1.1 or 1.2; the
            ' setting is process-wide and applies to later requests too.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls Or SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls12

            Using WC As New WebClient()
                ' The environment variable overrides the address; when it is unset (Nothing), the
                ' two-argument If falls back to the built-in URL.
                Dim result As String = WC.DownloadString(If(Environment.GetEnvironmentVariable("EASYOP_VERSIONS_URL"), "https://www.telbezo.example/versions/easyop.git.txt"))
                If result.Contains("|" + Application.ProductVersion + "|") Then
                    'данная версия присутствует на сервере. Всё ок)
                Else
                    ' {0} receives the version and {1} a newline, putting the question on its own
                    ' line.
                    Dim res = MsgBox(String.Format("Используемая версия EasyOP v{0} устарела.{1}" & "Открыть Telegram-канал разработчика с актуальной версией программы?", Application.ProductVersion, vbNewLine), MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Сервер EasyOP")
                    If res = MsgBoxResult.Yes Then
                        Try
                            Process.Start("tg://resolve?domain=example_channel")
                        Catch ex As Exception
                            ' Reached when no Telegram handler accepts the deep link; if this web
                            ' fallback also throws, the outer catch marks the label offline.
                            Process.Start("https://example_channel.t.me")
                        End Try
                    End If
                End If
            End Using
        Catch ex As Exception
            ' Any exception here, from the network or from the fallback launch, appends the marker
            ' after the already substituted version.
            Version.Text += " [Оффлайн]"
        End Try
    End Sub

    Private Sub ShutDownComputer(sender As Object, e As EventArgs) Handles shutdown.Click

        ' Only Yes acts, and a YesNo dialog can return nothing else, so the No case is empty.
        Select Case MsgBox("Вы уверены что хотите выключить компьютер?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Выключить компьютер")
            Case MsgBoxResult.Yes
                ' Must run first, because ExitWindowsEx needs the shutdown privilege enabled in
                ' the token.
                EnableShutdownPrivilege()
                ' EWX_POWEROFF (8) shuts down and powers off; the second argument goes into the
                ' dwReserved parameter.
                ExitWindowsEx(EWX_POWEROFF, -1)
            Case MsgBoxResult.No

        End Select
    End Sub

    Private Sub reboot_Click(sender As Object, e As EventArgs) Handles reboot.Click
        Select Case MsgBox("Вы уверены что хотите перезагрузить компьютер?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Перезагрузить компьютер")
            Case MsgBoxResult.Yes
                EnableShutdownPrivilege()
                ExitWindowsEx(EWX_REBOOT, -1)
            Case MsgBoxResult.No

        End Select
    End Sub

    Private Sub user_Click(sender As Object, e As EventArgs) Handles user.Click
        Process.Start("control.exe", "userpasswords2")
    End Sub

    Private Sub dfrgui_Click(sender As Object, e As EventArgs) Handles dfrgui.Click
        OptimisationDisk.keybd_event()
    End Sub

    Private Sub printers_Click(sender As Object, e As EventArgs) Handles printers.Click
        Process.Start("control.exe", "printers")
    End Sub

    Private Sub rsop_Click(sender As Object, e As EventArgs) Handles rsop.Click
        Process.Start("rsop.msc")
    End Sub

    Private Sub resmon_Click(sender As Object, e As EventArgs) Handles resmon.Click
        Process.Start("resmon.exe")
    End Sub

    Private Sub eventvwr_Click(sender As Object, e As EventArgs) Handles eventvwr.Click
        Process.Start("eventvwr.msc")
    End Sub

    Private Sub msinfo32_Click(sender As Object, e As EventArgs) Handles msinfo32.Click
        Process.Start("msinfo32.exe")
    End Sub

    Private Sub systempropertiesperformance_Click(sender As Object, e As EventArgs) Handles systempropertiesperformance.Click
        Process.Start("systempropertiesperformance.exe")
    End Sub

    Private Sub diskmgmt_Click(sender As Object, e As EventArgs) Handles diskmgmt.Click
        Process.Start("diskmgmt.msc")
    End Sub

    Private Sub settings_Click(sender As Object, e As EventArgs) Handles settings.Click
        Try
            Process.Start("ms-settings:")
        Catch ex As Exception
            MsgBox("Файл не найден. Возможно вы используете Windows ниже 10 версии. Если не так, сообщите мне пожалуйста @iskoaofficial (tg)")
        End Try
    End Sub

    Private Declare Sub keybd_event Lib "user32" _
     (ByVal bVk As Byte, ByVal bScan As Byte, ByVal dwFlags As Integer, ByVal dwExtraInfo As IntPtr)

    Public Declare Function ExitWindowsEx Lib "user32" (ByVal uFlags As Integer,
            ByVal dwReserved As Integer) As Integer

    Private Declare Function OpenProcessToken Lib "advapi32" (ByVal ProcessHandle As IntPtr,
            ByVal DesiredAccess As Integer, ByRef TokenHandle As IntPtr) As Boolean
    Private Declare Function LookupPrivilegeValue Lib "advapi32" Alias "LookupPrivilegeValueA" (ByVal lpSystemName As IntPtr,
            ByVal lpName As String, ByRef lpLuid As Long) As Boolean
    Private Declare Function AdjustTokenPrivileges Lib "advapi32" (ByVal TokenHandle As IntPtr, ByVal DisableAllPrivileges As Boolean,
            ByRef NewState As TOKEN_PRIVILEGES, ByVal BufferLength As Integer, ByVal PreviousState As IntPtr, ByVal ReturnLength As IntPtr) As Boolean

    ''' <summary>
    ''' Pack 4 places Luid at offset 4 after the count, matching the native layout of one
    ''' LUID_AND_ATTRIBUTES entry: 4 + 8 + 4 = 16 bytes.
    ''' </summary>
    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential, Pack:=4)>
    Private Structure TOKEN_PRIVILEGES
        Dim PrivilegeCount As Integer
        Dim Luid As Long
        Dim Attributes As Integer
    End Structure

    ''' <summary>
    ''' ExitWindowsEx fails unless the shutdown privilege is enabled in the process token.
    ''' </summary>
    Private Shared Sub EnableShutdownPrivilege()
        ' AdjustTokenPrivileges needs adjust rights on the token; query access is requested
        ' alongside.
        Const TOKEN_ADJUST_PRIVILEGES As Integer = &H20
        Const TOKEN_QUERY As Integer = &H8
        Const SE_PRIVILEGE_ENABLED As Integer = 2
        Dim token As IntPtr
        ' Describes one privilege with the enabled attribute; its LUID is filled in by the lookup
        ' below.
        Dim privileges As New TOKEN_PRIVILEGES With {.PrivilegeCount = 1, .Attributes = SE_PRIVILEGE_ENABLED}
        OpenProcessToken(Process.GetCurrentProcess().Handle, TOKEN_ADJUST_PRIVILEGES Or TOKEN_QUERY, token)
        ' Writes the LUID for the shutdown privilege directly into the structure field through the
        ' ByRef parameter.
        LookupPrivilegeValue(IntPtr.Zero, "SeShutdownPrivilege", privileges.Luid)
        ' With DisableAllPrivileges False, only the listed privilege changes; a zero buffer length
        ' and null PreviousState mean the previous state is not returned.
        AdjustTokenPrivileges(token, False, privileges, 0, IntPtr.Zero, IntPtr.Zero)
    End Sub

    ''' <summary>
    ''' uFlags values for ExitWindowsEx; the handlers above pass EWX_POWEROFF and EWX_REBOOT.
    ''' </summary>
    Const EWX_LOGOFF As Integer = 0
    Const EWX_SHUTDOWN As Integer = 1
    Const EWX_REBOOT As Integer = 2
    Const EWX_FORCE As Integer = 4
    Const EWX_POWEROFF As Integer = 8

End Class
