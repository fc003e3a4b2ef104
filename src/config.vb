Imports System.IO
Public Class config

    Private Sub cmdRegAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRegAdd.Click
        Try
            ' Every exception shows the same message; its details are dropped.
            addReg()

        Catch ex As Exception
            MsgBox("Eeeek there was a problem doing that", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    Private Sub cmdSendAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendAdd.Click
        ' wsh and shrtcut are late bound, so their members resolve only at run time.
        Dim wsh As Object, _sObjDesktop As String, shrtcut As Object
        Try

            wsh = CreateObject("WScript.Shell")
            _sObjDesktop = CStr(wsh.SpecialFolders.Item("SendTo"))
            ' An existing shortcut is kept as is, so its target is not updated if the program has
            ' moved.
            If Not File.Exists(_sObjDesktop & "\Get Hash Code.lnk") Then

                ' CreateShortcut only builds the link in memory; nothing is written until Save.
                shrtcut = wsh.CreateShortcut(_sObjDesktop & "\Get Hash Code.lnk")
                shrtcut.TargetPath = Application.StartupPath & "\MD5Hasher.exe"
                shrtcut.WindowStyle = 2
                shrtcut.Description = "Use Northwind Labs' MD5Hasher"
                shrtcut.WorkingDirectory = Application.StartupPath
                shrtcut.Save()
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

        Dim wsh As Object, _sObjDesktop As String
        wsh = CreateObject("WScript.Shell")
        _sObjDesktop = CStr(wsh.SpecialFolders.Item("SendTo")) & "\Get Hash Code.lnk"

        ' With no shortcut present, nothing happens and no message is shown.
        If File.Exists(_sObjDesktop) Then
            Try
                File.Delete(_sObjDesktop)
            Catch ex As Exception
                MsgBox("Eeeek there was a problem doing that", MsgBoxStyle.Critical, "Error")
            End Try
        End If

    End Sub

    Private Sub config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
