''' <summary>
''' Offers two ways to close this window: one button closes it at once, the other first asks by
''' Yes/No message box whether to also reset the main form. On Yes, frmMain is reached through its
''' default instance and its selections are cleared before closing. Hovering over either button sets
''' a tooltip that tells which of the two it is.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim btn As DialogResult
        btn = MessageBox.Show("Would you also like to reset your inputs?", "Exit - Reset yes/no?", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        Select Case btn
            ' Yes also resets frmMain's choices; any other answer, No included, only closes the
            ' window.
            Case DialogResult.Yes
                ' Both combo boxes get the "<Select>" placeholder text, and the item list, its
                ' label and the craft and reset buttons are hidden, so frmMain is left showing
                ' only the class choice.
                frmMain.cboClass.Text = "<Select>"
                frmMain.cboItem.Text = "<Select>"
                frmMain.cboItem.Visible = False
                frmMain.lblItem.Visible = False
                frmMain.btnCraft.Visible = False
                frmMain.btnReset.Visible = False
                Me.Close()
            Case Else
                Me.Close()
        End Select
    End Sub

    Private Sub btnCloseOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseOnly.Click
        Me.Close()
    End Sub

    Private Sub btnCloseOnly_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCloseOnly.MouseHover
        ToolTip1.SetToolTip(btnCloseOnly, "Press to close and keep item selection.")
    End Sub

    Private Sub btnClose_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseHover
        ToolTip1.SetToolTip(btnClose, "Press to close and clear item selection.")
    End Sub

End Class
