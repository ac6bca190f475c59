' Lets the user pick a database file, which defaults to GarleRex.mdb in the backup folder. It
' checks that file's version and passes it to ImportOld2New along with the current database path.
' ImportOld2New also gets lblPecent, so its progress reaches this form as changes to that label's
' text. The label handler moves the progress bar and, at 100, refreshes the client list and ends
' the application. The bInprocess flag, raised around the import call, blocks closing the form
' meanwhile.
Imports System.IO

Public Class FrmImport
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub frmImport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OpenFileDialog.InitialDirectory = GetBackupPath
        txtPath.Text = GetBackupPath() + "GarleRex.mdb"
        bInprocess = False
    End Sub

    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click
        OpenFileDialog.ShowDialog()
    End Sub

    Private Sub cmdImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImport.Click
        If File.Exists(txtPath.Text) Then

            ' The version is compared as a string against "7.0", so ordering is textual.
            If GetMitaLiaVersion(txtPath.Text) < "7.0" Then
                MsgBox("Database is not GarleRex database", MsgBoxStyle.Critical)
            Else
                lblImport.Visible = True
                Me.ProgressBar.Visible = True
                Me.cmdImport.Enabled = False
                ' Raised before the call so FrmImport_FormClosing cancels any close while
                ' ImportOld2New runs.
                bInprocess = True
                Call ImportOld2New(strRootPath & "imp_0108.xml", txtPath.Text, GetDBPath, lblPecent)
                bInprocess = False
            End If

        Else
            MsgBox("Invalid Database Path!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "MitaLia 2009")
            txtPath.Focus()
        End If
    End Sub

    Private Sub OpenFileDialog_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog.FileOk
        txtPath.Text = OpenFileDialog.FileName
    End Sub

    Private Sub lblPecent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPecent.TextChanged
        ' lblPecent text must parse as an integer within the bar's range, e.g. "45" sets Value to
        ' 45.
        ProgressBar.Value = CInt(lblPecent.Text)
        lblImport.Text = "Importing " & lblPecent.Text & "% Completed"
        ' At "100", End terminates the whole application after the message, so the user restarts
        ' it.
        If lblPecent.Text = "100" Then
            'Refresh layout of client
            MainForm.oClients.ShowListClient()

            'tam thoi close chuong trinh de user mo lai
            MsgBox("Import successful. You must restart MitaLia !", MsgBoxStyle.Information)
            End
        End If
    End Sub
    ''' <summary>
    ''' Shared by cmdImport_Click, frmImport_Load and FrmImport_FormClosing.
    ''' </summary>
    Private bInprocess As Boolean = False
    Private Sub FrmImport_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If bInprocess Then
            MsgBox("Import in process. You cannot close !", MsgBoxStyle.Critical)
            e.Cancel = True
        End If
    End Sub
End Class
