''' <summary>
''' Dialog that collects a note: OK closes with DialogResult.OK only when the text is non-blank, and
''' Enter is remapped so memo editors keep newlines, single-line editors advance focus, and other
''' controls trigger OK.
''' </summary>
Public Class diaAddNote

    Private Sub btnOK_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOK.ItemClick
        ' Trim makes a whitespace-only note count as empty, so the dialog stays open.
        If txtNotes.Text.Trim() = "" Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Please enter a note before clicking OK.", "Note Required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Enter Then
            Dim ctrl = Me.ActiveControl
            If TypeOf ctrl Is DevExpress.XtraEditors.MemoEdit Then
                ' Allow newlines inside a multiline memo editor
                Return MyBase.ProcessCmdKey(msg, keyData)
            ElseIf TypeOf ctrl Is DevExpress.XtraEditors.BaseEdit Then
                ' Focus wraps past the last control, and returning True swallows Enter.
                Me.SelectNextControl(ctrl, True, True, True, True)
                Me.Validate()
                Return True
            Else
                Me.Validate()
                ' This runs the same blank-note check as clicking OK.
                btnOK.PerformClick()
                Return True
            End If
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
End Class
