Partial Public Class ResistorValuesform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Update controls on the form when changing the status of
    ''' the Slave7 checkbox.
    ''' </summary>
    Private Sub CheckSlave7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckSlave7.CheckedChanged
        If CheckSlave7.Checked Then
            ' CStr formats by the current culture, so the default 422 shows as "422" and a tolerance
            ' of 1 as "1".
            RupB7val.Text = CStr(RupB7def)
            RloB7val.Text = CStr(RloB7def)
            RupB7tol.Text = CStr(RupB7deftol)
            RloB7tol.Text = CStr(RloB7deftol)
            RupB7val.Enabled = False
            RupB7tol.Enabled = False
            RloB7val.Enabled = False
            RloB7tol.Enabled = False
            ' My.Forms returns the default instance and creates it first if it does not exist yet.
            My.Forms.D3375.GroupBuck7.Enabled = False
        Else
            RupB7val.Enabled = True
            RupB7tol.Enabled = True
            RloB7val.Enabled = True
            RloB7tol.Enabled = True
            My.Forms.D3375.GroupBuck7.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Update controls on the form when changing the status of
    ''' the Slave8 checkbox.
    ''' </summary>
    Private Sub CheckSlave8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckSlave8.CheckedChanged
        ' Mirrors the channel 7 handler with 280 upper and 732 lower, so keep both in step when
        ' changing either.
        If CheckSlave8.Checked Then
            RupB8val.Text = CStr(RupB8def)
            RloB8val.Text = CStr(RloB8def)
            RupB8tol.Text = CStr(RupB8deftol)
            RloB8tol.Text = CStr(RloB8deftol)
            RupB8val.Enabled = False
            RupB8tol.Enabled = False
            RloB8val.Enabled = False
            RloB8tol.Enabled = False
            My.Forms.D3375.GroupBuck8.Enabled = False
        Else
            RupB8val.Enabled = True
            RupB8tol.Enabled = True
            RloB8val.Enabled = True
            RloB8tol.Enabled = True
            My.Forms.D3375.GroupBuck8.Enabled = True
        End If
    End Sub

End Class
