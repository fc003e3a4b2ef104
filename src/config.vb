' Lets the user add or remove shell integration from a settings form. Two buttons call addReg and
' delReg. Two others create or delete a shortcut named Get Hash Code.lnk in the user's SendTo
' folder, which points at the executable next to this application. Every handler shows the same
' critical message box for any exception it catches.
Imports System.IO
Public Class config

    Private Sub cmdRegAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRegAdd.Click
        Try
            addReg()

        Catch ex As Exception
            MsgBox("Eeeek there was a problem doing that", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    Private Sub cmdSendAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendAdd.Click
        ' wsh and shortcut are late bound, so their members resolve only at run time.
        Dim wsh As Object, sendToFolder As String, shortcut As Object
        Try

            wsh = CreateObject("WScript.Shell")
            sendToFolder = CStr(wsh.SpecialFolders.Item("SendTo"))
            ' When the shortcut already exists, nothing happens, so a repeated click keeps the
            ' existing shortcut instead of rewriting it.
            If Not File.Exists(sendToFolder & "\Get Hash Code.lnk") Then

                shortcut = wsh.CreateShortcut(sendToFolder & "\Get Hash Code.lnk")
                shortcut.TargetPath = Application.StartupPath & "\MD5Hasher.exe"
                shortcut.WindowStyle = 2
                shortcut.Description = "Use Northwind Labs' MD5Hasher"
                ' The working directory is set to the install folder so relative paths used by the
                ' target resolve there.
                shortcut.WorkingDirectory = Application.StartupPath
                shortcut.Save()
            End If
        Catch ex As Exception
            MsgBox("Eeeek there was a problem doing that", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    Private Sub cmdRegDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRegDel.Click
        Try
            delReg()

        Catch ex As Exception
            MsgBox("Eeeek there was a problem doing that", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    Private Sub cmdSendDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendDel.Click

        Dim wsh As Object, shortcutPath As String
        wsh = CreateObject("WScript.Shell")
        shortcutPath = CStr(wsh.SpecialFolders.Item("SendTo")) & "\Get Hash Code.lnk"

        ' When there is no shortcut, a click does nothing and shows no message.
        If File.Exists(shortcutPath) Then
            Try
                File.Delete(shortcutPath)
            Catch ex As Exception
                MsgBox("Eeeek there was a problem doing that", MsgBoxStyle.Critical, "Error")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Nothing happens on load; all of the work is in the button handlers.
    ''' </summary>
    Private Sub config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
