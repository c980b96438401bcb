<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The options dialog as ScreenCapture builds it, driven through its own controls.
''' </summary>
Public Class OptionsTests

    <Fact>
    Public Sub SaveStoresTheOptionsThatANewDialogShows()
        ' Each dialog is a new frmOptions, so the values that the second dialog shows can only
        ' come from what the first one's Save stored.
        Using f As New frmOptions()
            f.Show()
            f.radSFile.Checked = True
            f.txtPath.Text = "/tmp/captures"
            f.txtFName.Text = "shot"
            f.radYes.Checked = True
            ' The second dialog's assertions rest on this click having stored the folder, the file
            ' name and both radio choices.
            f.btnSave.PerformClick()
        End Using
        Using f As New frmOptions()
            f.Show()
            Assert.True(f.radSFile.Checked)
            Assert.False(f.radClip.Checked)
            Assert.True(f.panSfile.Enabled)
            Assert.Equal("/tmp/captures", f.txtPath.Text)
            Assert.Equal("shot", f.txtFName.Text)
            Assert.True(f.radYes.Checked)
            ' Clipboard is saved last, so the third dialog starts from the Clipboard setting.
            f.radClip.Checked = True
            f.btnSave.PerformClick()
        End Using
        ' Clipboard is already checked in a new dialog, so only setCurrentSetting disables the fields.
        Using f As New frmOptions()
            f.Show()
            Assert.False(f.panSfile.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SaveToFileEnablesTheFileFieldsAndClipboardDisablesThem()
        ' No Save here: checking either radio button on its own enables or disables the file panel
        ' at once.
        Using f As New frmOptions()
            f.Show()
            f.radSFile.Checked = True
            Assert.True(f.panSfile.Enabled)
            f.radClip.Checked = True
            Assert.False(f.panSfile.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AKeyTypedIntoTheFolderBoxIsDiscarded()
        Using f As New frmOptions()
            f.Show()
            ' The test passes only if the folder box's key handler marks the typed letter as
            ' handled, so it never reaches the text.
            Dim key As New KeyPressEventArgs("a"c)
            Raise(f.txtPath, "OnKeyPress", key)
            Assert.True(key.Handled)
        End Using
    End Sub
End Class
