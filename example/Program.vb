' Plays the calculator window that calls the dialogs: settings first, then about.
Module Program
    <STAThread()>
    Sub Main()
        Dim settings As New SettingsWindow()
        Console.WriteLine("Ayarlar: " & settings.ShowDialog().ToString())
        Console.WriteLine("RoundDigit: " & MySettings.RoundDigit & ", MatrixDigit: " & MySettings.MatrixDigit)
        Dim info As New about()
        Console.WriteLine("Hakkında: " & info.ShowDialog().ToString())
    End Sub
End Module
