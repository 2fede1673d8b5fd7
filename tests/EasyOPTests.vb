Imports System.Reflection

' Each test shows the form as the program does and clicks its real buttons. The stand-ins for
' Windows (stubs/, on PATH and LD_LIBRARY_PATH) write what they are asked into a record file.
Public Class EasyOPTests
    Implements IDisposable

    ''' <summary>
    ''' Path exported as EASYOP_STUB_LOG; GetTempFileName creates it empty, so Recorded sees only
    ''' what the current test caused.
    ''' </summary>
    ReadOnly record As String = Path.GetTempFileName()
    ''' <summary>
    ''' Holds the version list that the form fetches at startup; the constructor's default lists
    ''' 1.0.0, the form's own version, so startup shows no box.
    ''' </summary>
    ReadOnly versions As String = Path.GetTempFileName()
    Dim form As EasyOP.EasyOP

    Sub New()
        ' Both variables are set before ShowForm builds the form, because the version check runs
        ' when the form starts.
        Environment.SetEnvironmentVariable("EASYOP_STUB_LOG", record)
        ' AbsoluteUri turns the temp path into a file: URI, so the list is fetched as a URL with
        ' no server involved.
        Environment.SetEnvironmentVariable("EASYOP_VERSIONS_URL", New Uri(versions).AbsoluteUri)
        File.WriteAllText(versions, "|0.9.0|1.0.0|")
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        ' The null-conditional call skips Close for tests that never showed the form.
        form?.Close()
        File.Delete(record)
        File.Delete(versions)
    End Sub

    ' Runs action while a timer answers each question box with reply; returns the boxes' texts.
    Function Answering(reply As DialogResult, action As Action) As List(Of String)
        Dim texts As New List(Of String)
        ' A modal box blocks action until it is answered, but it keeps pumping messages, so this
        ' timer's ticks still fire every 100 ms and close it.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ' Requiring DialogResult None skips boxes already answered on an earlier tick,
                    ' so each text is added once; ToList copies OpenForms before setting
                    ' DialogResult, which closes forms.
                    For Each box In Application.OpenForms.OfType(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.DialogResult = DialogResult.None).ToList()
                        texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        ' Setting DialogResult closes the box and makes reply the value returned
                        ' to the code that showed it.
                        box.DialogResult = reply
                    Next
                End Sub
            timer.Start()
            ' The Using block disposes the timer as soon as action returns, so a box that appears
            ' later is left unanswered.
            action()
        End Using
        Return texts
    End Function

    ''' <summary>
    ''' The default reply No declines the update prompt if one appears.
    ''' </summary>
    Function ShowForm(Optional reply As DialogResult = DialogResult.No) As List(Of String)
        Return Answering(reply, Sub()
                                    form = New EasyOP.EasyOP()
                                    form.Show()
                                End Sub)
    End Function

    Function Click(button As String, Optional reply As DialogResult = DialogResult.No) As List(Of String)
        ' The form is shown lazily, and any boxes from its start are answered No and discarded.
        If form Is Nothing Then ShowForm()
        ' With searchAll True, Find searches nested containers; Single fails the test if the name
        ' is missing or duplicated.
        Return Answering(reply, Sub() CType(form.Controls.Find(button, True).Single(), Button).PerformClick())
    End Function

    ' The programs start on their own, so this waits for count lines.
    Function Recorded(Optional count As Integer = 0) As String()
        ' After 10 seconds the lines present are returned, so the assert fails and shows them;
        ' count 0 returns at once.
        Dim deadline = Date.Now.AddSeconds(10)
        Do
            Dim lines = File.ReadAllLines(record)
            If lines.Length >= count OrElse Date.Now > deadline Then Return lines
            Threading.Thread.Sleep(50)
        Loop
    End Function

    Function VersionLabel() As String
        Return form.Controls.Find("Version", True).Single().Text
    End Function

    <Fact>
    Sub StartShowsThePlainVersionAndAListedVersionAsksNothing()
        Assert.Empty(ShowForm())
        Assert.Equal("build v1.0.0", VersionLabel())
        ' The form is expected to enable TLS 1.0, 1.1 and 1.2 process-wide when it starts.
        Assert.Equal(Net.SecurityProtocolType.Tls Or Net.SecurityProtocolType.Tls11 Or Net.SecurityProtocolType.Tls12, Net.ServicePointManager.SecurityProtocol)
    End Sub

    <Fact>
    Sub AnUnlistedVersionAsksAndNoDoesNothing()
        ' The list has 1.0.1 but not 1.0.0, so the running version counts as outdated.
        File.WriteAllText(versions, "|0.9.0|1.0.1|")
        Assert.Equal("Используемая версия EasyOP v1.0.0 устарела." & vbNewLine & "Открыть Telegram-канал разработчика с актуальной версией программы?", ShowForm(DialogResult.No).Single())
        Assert.Equal("build v1.0.0", VersionLabel())
    End Sub

    <Fact>
    Sub AnUnreachableListMarksTheVersionOffline()
        ' With the file gone the fetch fails, so the form shows no box and marks the label
        ' instead.
        File.Delete(versions)
        Assert.Empty(ShowForm())
        Assert.Equal("build v1.0.0 [Оффлайн]", VersionLabel())
    End Sub

    <Theory>
    <InlineData("PuUp", "Control.exe")>
    <InlineData("dev", "devmgmt.msc")>
    <InlineData("reedit", "regedit.exe")>
    <InlineData("firewall", "control.exe firewall.cpl")>
    <InlineData("task", "taskschd.msc")>
    <InlineData("del", "appwiz.cpl")>
    <InlineData("serv", "services.msc")>
    <InlineData("dxd", "dxdiag.exe")>
    <InlineData("zvuk", "mmsys.cpl")>
    <InlineData("explorer", "control.exe folders")>
    <InlineData("user", "control.exe userpasswords2")>
    <InlineData("printers", "control.exe printers")>
    <InlineData("rsop", "rsop.msc")>
    <InlineData("resmon", "resmon.exe")>
    <InlineData("eventvwr", "eventvwr.msc")>
    <InlineData("msinfo32", "msinfo32.exe")>
    <InlineData("systempropertiesperformance", "systempropertiesperformance.exe")>
    <InlineData("diskmgmt", "diskmgmt.msc")>
    Sub AToolButtonStartsItsProgram(button As String, started As String)
        Assert.Empty(Click(button))
        ' Recorded(1) waits for the started program's line, since it may be written after Click
        ' returns.
        Assert.Equal({started}, Recorded(1))
    End Sub

    <Fact>
    Sub GoogleStartsChromeOrSaysItIsNotInstalled()
        Assert.Empty(Click("Gl"))
        Assert.Equal({"chrome.exe"}, Recorded(1))
        Dim path = Environment.GetEnvironmentVariable("PATH")
        Try
            ' Drops every ':'-separated PATH folder that holds chrome.exe, so the start fails;
            ' Finally restores PATH for later tests.
            Environment.SetEnvironmentVariable("PATH", String.Join(":", path.Split(":"c).Where(Function(folder) Not File.Exists(IO.Path.Combine(folder, "chrome.exe")))))
            Assert.Equal({"Google Chrome не установлен."}, Click("Gl"))
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub

    <Theory>
    <InlineData("tg", "Telegram не установлен.")>
    <InlineData("settings", "Файл не найден. Возможно вы используете Windows ниже 10 версии. Если не так, сообщите мне пожалуйста @iskoaofficial (tg)")>
    Sub AnUnregisteredSchemeSaysSo(button As String, message As String)
        Assert.Equal({message}, Click(button))
    End Sub

    <Theory>
    <InlineData("msconfig", "msconfig")>
    <InlineData("dfrgui", "dfrgui")>
    Sub ASystemToolIsTypedIntoTheRunDialog(button As String, command As String)
        ' These four events are Win+R: Win (0x5B) down, R (0x52) down and up, Win up.
        Dim expected As New List(Of String) From {"0x5B down", "0x52 down", "0x52 up", "0x5B up"}
        ' For example, "dfrgui" adds D (0x44) through I (0x49), then Enter (0x0D), each as a down
        ' followed by an up.
        For Each key In command.ToUpper() & ChrW(&HD)
            expected.Add($"0x{AscW(key):X2} down")
            expected.Add($"0x{AscW(key):X2} up")
        Next
        Click(button)
        ' No count is passed, because the keystrokes are sent during the click itself.
        Assert.Equal(expected.Select(Function(keys) "keybd_event " & keys), Recorded())
    End Sub

    <Theory>
    <InlineData("shutdown", DialogResult.Yes, "ExitWindowsEx 8 -1")>
    <InlineData("reboot", DialogResult.Yes, "ExitWindowsEx 2 -1")>
    <InlineData("shutdown", DialogResult.No, Nothing)>
    <InlineData("reboot", DialogResult.No, Nothing)>
    Sub ShutdownAndRestartAskFirst(button As String, reply As DialogResult, called As String)
        ' One confirmation box appears whatever the reply.
        Assert.Single(Click(button, reply))
        ' Yes leads to ExitWindowsEx with flag 8 for shutdown or 2 for reboot; No leads to nothing
        ' being recorded.
        Assert.Equal(If(called Is Nothing, {}, {called}), Recorded())
    End Sub
End Class
