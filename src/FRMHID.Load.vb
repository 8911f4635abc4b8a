' On load, selects TAB1, shows the form, then calls SUBABRIRDADOS.
Partial Public Class FRMHID
    Inherits System.Windows.Forms.Form

    Private Sub HID_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TAB.SelectedTab = TAB1
        ' Form becomes visible before SUBABRIRDADOS runs.
        Show()
        Call SUBABRIRDADOS()
    End Sub

End Class
