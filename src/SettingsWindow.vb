''' <summary>
''' Loads the shared MySettings digit counts into two input controls when the form opens. The first
''' menu item writes both control values back, then closes with OK. The second closes with Cancel
''' and leaves the settings unchanged.
''' </summary>
Public Class SettingsWindow

    Private Sub SettingsWindow_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frmMatrisDigit.Value = MySettings.MatrixDigit
        frmRoundDigit.Value = MySettings.RoundDigit
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        MySettings.MatrixDigit = frmMatrisDigit.Value
        MySettings.RoundDigit = frmRoundDigit.Value
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
