' Computes the MD5 of one file and checks it against an expected hash, lighting a tick when they
' match. Load takes the path from the command line or an open dialog, then analyseFile hashes it
' through GetMd5HashFile into txtMD5. The expected value comes from the clipboard, through
' callCompare on load, on every activation and on the compare button, or from text typed into
' txtCompare. Both routes share compareHash and switch the same controls into the matched state.
Imports System.Security.Cryptography
Imports System.Text

Public Class frmMain
    ''' <summary>
    ''' Appended to the form's caption when the form loads.
    ''' </summary>
    Public Const versionNumber As String = "0.72"

    Private Sub frmMain_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Re-checks the clipboard each time the window is activated, so a hash copied elsewhere is
        ' matched on return.
        callCompare()
    End Sub

    Private Sub frmMain_DragDrop(sender As Object, e As DragEventArgs) Handles Me.DragDrop

    End Sub

    Private Sub frmMain_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus

    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Me.Text + frmMain.versionNumber


        Try


            Dim fileToCheck As String = ""

            If My.Application.CommandLineArgs.Count = 0 Then
                'Prompt User For Input
                Dim ofd As New OpenFileDialog
                If ofd.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    fileToCheck = ofd.FileName
                Else
                    Me.Close()
                End If

            Else
                ' Arguments arrive split on spaces, so they are rejoined with single spaces; for
                ' example "C:\My" and "File.txt" become " C:\My File.txt", and Trim then drops the
                ' leading space.
                For Each strOpt As String In My.Application.CommandLineArgs
                    fileToCheck += " " + strOpt
                Next
                fileToCheck = Trim(fileToCheck)
            End If

            ' Also reached with an empty path after a cancelled dialog, which fails the existence
            ' check and closes the form.
            If fileExists(fileToCheck) Then
                txtFilePath.Text = System.IO.Path.GetFullPath(fileToCheck)
                analyseFile(fileToCheck)
            Else
                Me.Close()

            End If
        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try
    End Sub

    Private Sub analyseFile(ByVal fileToAssess As String)
        Dim md5 As MD5 = MD5.Create()
        ' An empty string is this method's signal that the file could not be opened.
        Dim hash As String = GetMd5HashFile(md5, fileToAssess)

        If hash = "" Then
            MsgBox("That file is currently in use, so a hash cannot be calculated.", MsgBoxStyle.OkOnly, "File In Use")
            Me.Close()
        End If

        txtMD5.Text = hash
        callCompare()

    End Sub

    Private Function fileExists(ByVal fileName As String) As Boolean
        Return System.IO.File.Exists(fileName)
    End Function


    Private Function GetMd5HashFile(ByVal md5Hash As MD5, ByVal input As String) As String

        Dim fs As System.IO.FileStream = Nothing

        Try

            ' This constructor shares the file for reading only, so a file another process holds
            ' open for writing throws here.
            fs = New System.IO.FileStream(input, System.IO.FileMode.Open, System.IO.FileAccess.Read)


        Catch ex As Exception

            ' analyseFile shows that the file is in use and closes the form.
            Return ""

        End Try

        ' Compute the hash of the file stream.
        Dim data As Byte() = md5Hash.ComputeHash(fs)
        fs.Close()

        ' Create a new Stringbuilder to collect the bytes
        ' and create a string.
        Dim sBuilder As New StringBuilder()

        ' Loop through each byte of the hashed data 
        ' and format each one as a hexadecimal string.
        Dim i As Integer
        ' Each byte becomes two lowercase hex digits, padded so 10 gives "0a"; the 16-byte MD5
        ' yields 32 characters.
        For i = 0 To data.Length - 1
            sBuilder.Append(data(i).ToString("x2"))
        Next i

        ' Return the hexadecimal string.
        Return sBuilder.ToString()


    End Function

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCopy.Click
        Try
            ' The clipboard can be unavailable or locked, so failures are caught and reported
            ' instead of crashing.
            Clipboard.SetText(txtMD5.Text)
        Catch
            MsgBox("Eeeek there was a problem doing that", MsgBoxStyle.Critical, "Error")
        End Try

    End Sub


    Private Sub cmdCompareHash_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCompareHash.Click
        callCompare()
    End Sub

    Private Sub callCompare()

        ' Reads the clipboard as text; non-text clipboard content gives no match.
        If compareHash(txtMD5.Text, Clipboard.GetText()) Then

            'Enable matching in the gui (eg green tick)
            txtCompare.Text = Clipboard.GetText()
            picMain.Image = My.Resources.tick
            ' Locks the compare box once matched so the accepted value cannot be edited.
            txtCompare.Enabled = False
            lblMatch.Visible = True
            cmdCompareHash.Visible = False
            ' Unlike the typed-text path, this also shows lblClip, marking that the match came
            ' from the clipboard.
            lblClip.Visible = True
        End If
    End Sub

    Private Function compareHash(ByVal val1 As String, ByVal val2 As String)

        ' Case and surrounding spaces are ignored, so a hash published in upper case matches.
        If LCase(Trim(val1)) = LCase(Trim(val2)) Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub txtCompare_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompare.TextChanged
        ' Runs on every keystroke, so the tick appears as soon as the typed or pasted text
        ' matches.
        If compareHash(txtMD5.Text, txtCompare.Text) Then
            picMain.Image = My.Resources.tick
            txtCompare.Enabled = False
            lblMatch.Visible = True
            cmdCompareHash.Visible = False

        End If
    End Sub

    Private Sub cmdSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSettings.Click
        config.ShowDialog()
    End Sub

    Private Sub cmdAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAbout.Click
        frmAbout.ShowDialog()
    End Sub

    Private Sub lblClip_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblClip.Click

    End Sub

    Private Sub txtFilePath_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles txtFilePath.DragDrop

    End Sub

    Private Sub txtFilePath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFilePath.TextChanged

    End Sub
End Class
