''' <summary>
''' Form for editing user settings: on load it copies the current My.Settings values into its
''' controls, and Save writes them back. Closing without Save leaves those settings untouched. The
''' font button is the exception: it stores its choice in the settings at once. The folder path can
''' be filled only through the folder dialog.
''' </summary>
Public Class frmOptions

    Private Sub radSFile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radSFile.CheckedChanged
        ' The file-name options are usable only while saving to a file is selected.
        panSfile.Enabled = radSFile.Checked
    End Sub

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        setCurrentSetting()
    End Sub
    Public Sub setCurrentSetting()
        ' Each radio pair gets opposite values, so exactly one button of each pair ends up
        ' checked.
        radClip.Checked = Not My.Settings.SaveFile
        radSFile.Checked = My.Settings.SaveFile
        ' This is set directly because CheckedChanged fires only when the value actually changes.
        panSfile.Enabled = My.Settings.SaveFile
        txtPath.Text = My.Settings.FilePath
        txtFName.Text = My.Settings.FileName
        radNo.Checked = Not My.Settings.Title
        radYes.Checked = My.Settings.Title
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Only radSFile and radYes are read, since each partner button is always the opposite.
        My.Settings.SaveFile = radSFile.Checked
        My.Settings.FilePath = txtPath.Text
        My.Settings.FileName = txtFName.Text
        My.Settings.Title = radYes.Checked
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If dlgFolder.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            txtPath.Text = dlgFolder.SelectedPath
        End If
    End Sub

    Private Sub txtPath_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPath.KeyPress
        ' Typed characters are discarded, so the folder dialog is the only way to fill the path.
        e.Handled = True
    End Sub

    Private Sub btnFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFont.Click
        If dlgFont.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            ' The font is stored at once, without waiting for Save.
            My.Settings.TitleFont = dlgFont.Font
            TextBox1.Text = dlgFont.Font.ToString
        End If
    End Sub
End Class
