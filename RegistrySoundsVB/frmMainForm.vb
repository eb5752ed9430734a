' Main window that lists the current user's event sounds in a grid. From it the user can back them
' up, restore them, play one, or point every listed event at one chosen file. The sounds field
' holds the table from the last GetRegistrySounds call. That call runs on load and again after
' each restore or apply, so the grid stays in step with the registry. Backup and apply both act on
' that field, which means they cover the events listed at the last reload.
Imports RegistrySoundsVB.RegistrySounds

Public Class frmMainForm

    Private myReg As New RegistryWrapper()
    ''' <summary>
    ''' Set only by GetRegistrySounds; the grid is bound to this same table.
    ''' </summary>
    Private sounds As RegSound.RegSoundDataTable

    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click

        Me.backupDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop

        If Me.backupDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            myReg.SaveSystemSound(sounds, Me.backupDialog.FileName)

        End If

    End Sub

    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click
        Me.restoreDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop

        If Me.restoreDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            myReg.RestoreSystemSound(Me.restoreDialog.FileName)

            GetRegistrySounds()

        End If

    End Sub

    Private Sub btnSelectSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectSound.Click
        Me.selectSoundDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop

        If Me.selectSoundDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.txtSoundPath.Text = Me.selectSoundDialog.FileName

        End If

    End Sub

    Private Sub btnApplyChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApplyChanges.Click

        ' Skipped when the box is empty, because otherwise every event would be set to an empty
        ' path.
        If txtSoundPath.Text <> String.Empty Then

            myReg.SetSystemSound(sounds, txtSoundPath.Text)
            GetRegistrySounds()
        End If

    End Sub

    Private Sub GetRegistrySounds()
        ' A fresh table replaces the old one, so the grid rebinds to new rows rather than editing
        ' stale ones.
        sounds = myReg.GetSystemSound()
        Me.RegSoundDataGridView.DataSource = sounds

    End Sub

    Private Sub RegSoundDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RegSoundDataGridView.CellContentClick

        ' Column 2 is the Play image column and the file name sits in column 1, so reordering the
        ' designer columns breaks this lookup. A click on the header (row -1) plays nothing.
        If e.ColumnIndex = 2 AndAlso e.RowIndex >= 0 Then
            ' An event with no sound yields an empty string here, so PlayRegistrySound plays
            ' nothing.
            myReg.PlayRegistrySound(Me.RegSoundDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex - 1).Value.ToString())

        End If


    End Sub

    Private Sub frmMainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetRegistrySounds()

    End Sub
End Class
