' Holds XtraMessageBox warnings shared across the program and a dialog for entering free-text
' notes.
Imports DevExpress.XtraEditors

Module modMessageBoxes

    Public Sub xmbSelectContactToEmail()
        XtraMessageBox.Show("Please Select a Contact to Email", "Email", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    ''' <summary>
    ''' On OK it returns the dialog's text with leading and trailing spaces trimmed, so "  abc "
    ''' becomes "abc". On any other result it returns initialNotes unchanged and untrimmed.
    ''' </summary>
    Public Function ShowNotesDialog(Optional ByVal dialogTitle As String = "Enter Notes", Optional ByVal initialNotes As String = "") As String
        Using dialog As New diaAddNote
            dialog.Text = dialogTitle
            dialog.txtNotes.Text = initialNotes

            If dialog.ShowDialog() = DialogResult.OK Then
                initialNotes = dialog.txtNotes.Text.Trim()
            End If
        End Using
        Return initialNotes
    End Function

    Public Sub xmbDeleteCostAccounts()
        XtraMessageBox.Show("Can't delete Cost Account with Assigned Resources", "Delete Cost Account", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    Public Sub xmbEditGridOwner(gridName As String)
        XtraMessageBox.Show("Can't Edit or Delete Grid: " & gridName & " , you are not the owner.", "Grid Layouts", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub
End Module
