''' <summary>
''' Shows an about dialog. On load it appends frmMain.versionNumber to the version label's existing
''' text. The close button dismisses the dialog, and the link label opens a web address through the
''' shell.
''' </summary>
Public Class frmAbout

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click

        Me.Close()

    End Sub

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblVersion.Text = lblVersion.Text & frmMain.versionNumber

    End Sub

	Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

		System.Diagnostics.Process.Start("http://tools.example")

	End Sub
End Class
