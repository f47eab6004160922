Module modTools

    'Puts the form's icon up in the system tray (its NotifyIcon, with Restore and Exit).
    Public Sub AddIconToTray(ByVal frm As frmMain)
        frm.NotifyIcon1.Icon = frm.Icon
        frm.NotifyIcon1.Visible = True
    End Sub

End Module
