' Drives the dialogs as the calculator window does. MySettings is shared, so each test sets what it
' needs and the runner is started with -parallel none.
Public Class DialogTests

    ''' <summary>
    ''' Looks up a control by name among the window's top-level controls and casts it; a missing
    ''' name returns Nothing, so the caller's .Value access throws.
    ''' </summary>
    Private Shared Function Box(ByVal window As Form, ByVal name As String) As NumericUpDown
        Return CType(window.Controls(name), NumericUpDown)
    End Function

    <Fact>
    Public Sub TamamStoresBothBoxesAndANewWindowShowsThem()
        ' Known starting values, because MySettings is shared across tests.
        MySettings.RoundDigit = 3
        MySettings.MatrixDigit = 2
        Using window As New SettingsWindow()
            window.Show()
            Box(window, "frmRoundDigit").Value = 5
            Box(window, "frmMatrisDigit").Value = 7
            ' The first menu item commits both boxes to MySettings and sets DialogResult to OK, as
            ' the asserts below check.
            window.Menu.MenuItems(0).PerformClick()
            Assert.Equal(DialogResult.OK, window.DialogResult)
        End Using
        Assert.Equal(5, MySettings.RoundDigit)
        Assert.Equal(7, MySettings.MatrixDigit)
        ' A fresh window must load the stored 5 and 7 into its boxes; NumericUpDown.Value is
        ' Decimal, hence 5D and 7D.
        Using again As New SettingsWindow()
            again.Show()
            Assert.Equal(5D, Box(again, "frmRoundDigit").Value)
            Assert.Equal(7D, Box(again, "frmMatrisDigit").Value)
        End Using
    End Sub

    <Fact>
    Public Sub IptalLeavesTheStoredValues()
        MySettings.RoundDigit = 4
        MySettings.MatrixDigit = 6
        Using window As New SettingsWindow()
            window.Show()
            Box(window, "frmRoundDigit").Value = 9
            Box(window, "frmMatrisDigit").Value = 8
            ' The second menu item cancels, so the 9 and 8 typed into the boxes must not reach
            ' MySettings.
            window.Menu.MenuItems(1).PerformClick()
            Assert.Equal(DialogResult.Cancel, window.DialogResult)
        End Using
        Assert.Equal(4, MySettings.RoundDigit)
        Assert.Equal(6, MySettings.MatrixDigit)
    End Sub

    <Fact>
    Public Sub NegativeDigitsAreStoredAsTheirMagnitude()
        ' The setters keep the magnitude, so -3 reads back as 3 and -4 as 4.
        MySettings.RoundDigit = -3
        MySettings.MatrixDigit = -4
        Assert.Equal(3, MySettings.RoundDigit)
        Assert.Equal(4, MySettings.MatrixDigit)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProductAndTamamReturnsOK()
        Using info As New about()
            info.Show()
            Assert.Equal("WM6 Hesap Makinesi", info.Controls("frmAdi").Text)
            Assert.Equal("1.0.0.0", info.Controls("frmVer").Text)
            Assert.Equal("Örnek Yazılım ve Mühendislik", info.Controls("frmComp").Text)
            Assert.Equal("http://www.ornekyazilim.example", info.Controls("frmWeb").Text)
            Assert.Equal("info@ornekyazilim.example", info.Controls("frmEmail").Text)
            Assert.Equal("+90 (555) 000 00 00", info.Controls("frmPhone").Text)
            ' The first menu item of the about window closes it with OK.
            info.Menu.MenuItems(0).PerformClick()
            Assert.Equal(DialogResult.OK, info.DialogResult)
        End Using
    End Sub
End Class
