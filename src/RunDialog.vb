Partial Class EasyOP

    ''' <summary>
    ''' msconfig and dfrgui live only in the 64-bit System32, so a 32-bit process cannot start them
    ''' by name. They are opened through the Run dialog instead: Win+R, the tool's name, Enter.
    ''' </summary>
    Private Shared Sub OpenThroughRunDialog(command As String)
        Const VK_LWIN As Byte = &H5B
        Const VK_RETURN As Byte = &HD
        Const KEYEVENTF_KEYUP As Integer = 2
        keybd_event(VK_LWIN, 0, 0, 0)
        keybd_event(&H52, 0, 0, 0)
        keybd_event(&H52, 0, KEYEVENTF_KEYUP, 0)
        keybd_event(VK_LWIN, 0, KEYEVENTF_KEYUP, 0)
        ' The Run dialog needs a moment to open before it takes the letters.
        Threading.Thread.Sleep(500)
        ' A letter's virtual-key code is its upper-case ASCII code.
        For Each key As Char In command.ToUpper() & Chr(VK_RETURN)
            keybd_event(CByte(AscW(key)), 0, 0, 0)
            keybd_event(CByte(AscW(key)), 0, KEYEVENTF_KEYUP, 0)
        Next
    End Sub

    Class MsconfigClass
        Public Shared Sub keybd_event()
            OpenThroughRunDialog("msconfig")
        End Sub
    End Class

    Class OptimisationDisk
        Public Shared Sub keybd_event()
            OpenThroughRunDialog("dfrgui")
        End Sub
    End Class

End Class
