''' <summary>
''' The main menu after login. It hides while BasicForm, ImportForm, ResHealt or HealtForm is open;
''' their back buttons show it again. Closing it closes the hidden LoginForm, which ends the program.
''' </summary>
Public Class HomeMenu

    Private Sub bt_basic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_basic.Click
        ' These four buttons hide the menu instead of closing it. Closing would fire
        ' HomeMenu_FormClosed and close LoginForm.
        BasicForm.Show()
        Me.Hide()
    End Sub

    Private Sub bt_import_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_import.Click
        ImportForm.Show()
        Me.Hide()
    End Sub

    Private Sub bt_reshealt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_reshealt.Click
        ResHealt.Show()
        Me.Hide()
    End Sub

    Private Sub bt_healt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_healt.Click
        HealtForm.Show()
        Me.Hide()
    End Sub

    Private Sub bt_notify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_notify.Click
        ' The notification and report forms open alongside the menu, which stays visible behind
        ' them.
        Notify_HPer.Show()
    End Sub

    Private Sub bt_rpper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_rpper.Click
        RePer.Show()
    End Sub

    Private Sub bt_rpres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_rpres.Click
        RpRes.Show()
    End Sub

    Private Sub bt_rpoff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_rpoff.Click
        rpoff.Show()
    End Sub

    Private Sub bt_rpdv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_rpdv.Click
        RpDv.Show()
    End Sub

    Private Sub bt_rphper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_rphper.Click
        RpH_Per.Show()
    End Sub

    Private Sub bt_rphres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_rphres.Click
        RpH_res.Show()
    End Sub

    Private Sub bt_logout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_logout.Click
        ' The user name is cleared so the next login sets it afresh; the menu is only hidden,
        ' ready to be shown again.
        lbl_user.Text = ""
        LoginForm.Show()
        Me.Hide()
    End Sub

    Private Sub HomeMenu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' After a login LoginForm is only hidden, so it is still open when the menu closes.
        LoginForm.Close()
    End Sub
End Class
