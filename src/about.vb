' An about dialog that fills its labels with fixed product and contact text on load, and closes
' with an OK result when its button is clicked.
Imports System.Windows.Forms

Public Class about

    Private Sub frmOK_but_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles frmOK_but.Click
        ' Setting DialogResult before closing lets a caller that opened the form with ShowDialog
        ' read OK as the result.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frmAdi.Text = "WM6 Hesap Makinesi"
        frmVer.Text = "1.0.0.0"
        frmComp.Text = "Örnek Yazılım ve Mühendislik"
        frmWeb.Text = "http://www.ornekyazilim.example"
        frmEmail.Text = "info@ornekyazilim.example"
        frmPhone.Text = "+90 (555) 000 00 00"
    End Sub
End Class
