''' <summary>
''' Shows message boxes titled with the product name: InfoDialog an information box, Fehlermeldung
''' an error box that adds Zusatz on a new line unless it is empty or Nothing. Each enum value picks
''' a fixed English text, and an unmatched value leaves the text empty. SetLicenseExe stays Nothing
''' until CompilerPfade_Lesen sets it to SetLicense.exe in the startup folder.
''' </summary>
Module modMeldungen
    Public SetLicenseExe As String

    Enum eInfo
        Keine_Lizenz_fuer_diese_Funktion
    End Enum

    Enum eFehlermeldung
        Fehler_beim_Schreiben_der_Lizens
        Falscher_Lizenskey
    End Enum

    Public Sub CompilerPfade_Lesen()
        SetLicenseExe = IO.Path.Combine(Application.StartupPath, "SetLicense.exe")
    End Sub

    Public Sub InfoDialog(ByVal Info As eInfo)
        Dim Text As String = ""
        Select Case Info
            Case eInfo.Keine_Lizenz_fuer_diese_Funktion
                Text = "No license for this function."
        End Select
        MessageBox.Show(Text, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Public Sub Fehlermeldung(ByVal Fehler As eFehlermeldung, ByVal Zusatz As String)
        Dim Text As String = ""
        Select Case Fehler
            Case eFehlermeldung.Fehler_beim_Schreiben_der_Lizens
                Text = "Error while writing the license key."
            Case eFehlermeldung.Falscher_Lizenskey
                Text = "Wrong license key."
        End Select
        If Zusatz <> "" Then Text &= vbCrLf & Zusatz
        MessageBox.Show(Text, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Module
