Imports Microsoft.Win32

''' <summary>
''' Licence dialog. The constructor reads two keys from the registry value EditFlags and EditFlags2
''' and checks them with the same checksum scheme. The result is kept in the public flags, which
''' Erlaubnis, Darf_Make_Bin_Make_Lib and Demomode turn into permissions. A key typed into TBLizens
''' is checked the same way, stored by an external program, and then read back from the registry.
''' </summary>
Public Class FLizenz
    Inherits FMuster
    ''' <summary>
    ''' Set only by LizenzKey_Lesen, as a copy of Gueltig_fuer_TiCoBasic after Lizenzkey_OK has run.
    ''' </summary>
    Dim blnKeyIstGueltig As Boolean = False
    ''' <summary>
    ''' Lizenzkey_OK resets Version2 and Version3 and sets them from key character 8. The initial
    ''' True has no effect while Lizenzkey still holds "Demomode", because Erlaubnis tests that
    ''' first.
    ''' </summary>
    Public Version2 As Boolean = True
    Public Version3 As Boolean = False
    Public Lizenzkey As String = ""
    Public Version As String = ""
    Public Gueltig_fuer_TiCoBasic As Boolean = False
    Public Gueltig_fuer_ADlab As Boolean = False
    Public Gueltig_fuer_ADsim_T11 As Boolean = False
    Public Gueltig_fuer_ADsim_T12 As Boolean = False
    Public Gueltig_fuer_ADsim_T121 As Boolean = False
    Public Gueltig_fuer_ADbasic As Boolean = False
    ''' <summary>
    ''' Holds "d.d" built from key characters 8 and 9, "-" for a valid test key, and "" otherwise.
    ''' </summary>
    Public Gueltig_fuer_ADbasic_Version As String = ""
    Public Testkey As Boolean = False
    Public Gueltiger_Testkey As Boolean = False
    ''' <summary>
    ''' Holds the test key's expiry as "MM/YYYY", for example "03/2026".
    ''' </summary>
    Public Gueltiger_Testkey_Laufzeit As String = ""

    Enum eErlaubnis
        bis_T8
        bis_T9
        alle
        Demomode
    End Enum
    ''' <summary>
    ''' The order of the tests decides the outcome. A valid test key leaves Version2 and Version3
    ''' False, because Lizenzkey_OK resets them and the test branch never sets them. Its TiCoBasic
    ''' flag makes blnKeyIstGueltig True, so it reaches alle. A valid normal key with character 8
    ''' below '3' stops at bis_T8 even though blnKeyIstGueltig is True.
    ''' </summary>
    Private Function Erlaubnis() As eErlaubnis
        If Lizenzkey = "Demomode" Then
            Return eErlaubnis.Demomode
        ElseIf Testkey And Not Gueltiger_Testkey Then
            Return eErlaubnis.Demomode
        ElseIf Version2 Then
            Return eErlaubnis.bis_T8
        ElseIf Version3 Then
            Return eErlaubnis.bis_T9
        ElseIf blnKeyIstGueltig Then
            Return eErlaubnis.alle
        Else
            Return eErlaubnis.Demomode
        End If
    End Function
    ''' <summary>
    ''' Example: with bis_T9 and FCompilerOptions.intProcessor = 10 this returns False. With alle
    ''' any processor passes. Every eErlaubnis value has a Case, so one of them always returns.
    ''' </summary>
    Public Function Darf_Make_Bin_Make_Lib() As Boolean
        Select Case Erlaubnis()
            Case eErlaubnis.alle
                Return True
            Case eErlaubnis.bis_T8
                Return FCompilerOptions.intProcessor <= 8
            Case eErlaubnis.bis_T9
                Return FCompilerOptions.intProcessor <= 9
            Case eErlaubnis.Demomode
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Wraps Darf_Make_Bin_Make_Lib and shows the user an info dialog when the answer is no.
    ''' </summary>
    Public Function MakeLizensOK() As Boolean
        If Darf_Make_Bin_Make_Lib() Then Return True
        InfoDialog(eInfo.Keine_Lizenz_fuer_diese_Funktion)
        Return False
    End Function

    Public Function Demomode() As Boolean
        Return Erlaubnis() = eErlaubnis.Demomode
    End Function

    ''' <summary>
    ''' Starts from the Demomode state, so a missing subkey, a missing value or a failed check all
    ''' leave Demomode. Try/Finally has no Catch, so the second key is always read, even after an
    ''' early Exit Sub. An exception still propagates once Finally has run.
    ''' </summary>
    Private Sub LizenzKey_Lesen()
        Try
            blnKeyIstGueltig = False
            Dim KeyOBJ As System.Object
            Dim LizenzkeyRegistry As RegistryKey
            Lizenzkey = "Demomode"
            LizenzkeyRegistry = Microsoft.Win32.Registry.LocalMachine.OpenSubKey( _
                 "SOFTWARE\\Classes\\Services\\SuCDGen.Ide.3")
            If LizenzkeyRegistry Is Nothing Then
                Exit Sub
            End If
            KeyOBJ = LizenzkeyRegistry.GetValue("EditFlags")
            If KeyOBJ Is Nothing Then
                Exit Sub
            End If
            Lizenzkey = KeyOBJ.ToString
            LizenzkeyRegistry.Close()
            If Lizenzkey Is Nothing Then
                Lizenzkey = "Demomode"
                Exit Sub
            End If
            Lizenzkey_OK(Lizenzkey)
            ' The return value of Lizenzkey_OK is ignored. Validity comes from
            ' Gueltig_fuer_TiCoBasic, which is True only for a valid test key or a checksum-valid
            ' key with '_' at position 6.
            blnKeyIstGueltig = Gueltig_fuer_TiCoBasic
            ' Resetting Lizenzkey makes Erlaubnis return Demomode first, whatever Version2 and
            ' Version3 were left at.
            If Not blnKeyIstGueltig Then Lizenzkey = "Demomode"
        Finally
            Simulink_LizenzKey_Lesen()
        End Try
    End Sub

    Public Sub Simu_Lizens_enablen(ByVal T11 As Boolean, _
                                   ByVal T12 As Boolean, _
                                   ByVal T121 As Boolean)
        Gueltig_fuer_ADsim_T11 = T11
        Gueltig_fuer_ADsim_T12 = T12
        Gueltig_fuer_ADsim_T121 = T121
    End Sub

    ''' <summary>
    ''' All three flags are cleared before anything is read, so any early exit below leaves them
    ''' False.
    ''' </summary>
    Private Sub Simulink_LizenzKey_Lesen()
        Gueltig_fuer_ADsim_T11 = False
        Gueltig_fuer_ADsim_T12 = False
        Gueltig_fuer_ADsim_T121 = False
        Dim LizenzkeyRegistry As RegistryKey
        Dim KeyOBJ As System.Object
        Dim keystring As String = ""

        'Simulink-liz
        LizenzkeyRegistry = Microsoft.Win32.Registry.LocalMachine.OpenSubKey( _
             "SOFTWARE\\Classes\\Services\\SuCDGen.Ide.3")

        If LizenzkeyRegistry Is Nothing Then Exit Sub
        KeyOBJ = LizenzkeyRegistry.GetValue("EditFlags2")
        If KeyOBJ Is Nothing Then Exit Sub
        keystring = KeyOBJ.ToString
        LizenzkeyRegistry.Close()

        If keystring Is Nothing Then Exit Sub

        If Simulink_Lizenzkey_OK(keystring) Then
            ' B to G follow the offset from 'A' as a bit set (1 = T11, 2 = T12, 4 = T121). For
            ' example, 'F' is 5 = 1 + 4, which enables T11 and T121. 'A' enables all three. Any
            ' other letter leaves them False.
            Select Case keystring.Chars(6)
                Case "A"c
                    Simu_Lizens_enablen(True, True, True)
                Case "B"c
                    Simu_Lizens_enablen(True, False, False)
                Case "C"c
                    Simu_Lizens_enablen(False, True, False)
                Case "D"c
                    Simu_Lizens_enablen(True, True, False)
                Case "E"c
                    Simu_Lizens_enablen(False, False, True)
                Case "F"c
                    Simu_Lizens_enablen(True, False, True)
                Case "G"c
                    Simu_Lizens_enablen(False, True, True)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Stores the key by running the program named in SetLicenseExe, with "/ws" for the second key
    ''' kind and "/w" otherwise. The path is loaded lazily through CompilerPfade_Lesen. WaitForExit
    ''' blocks until the program ends. Only exit code -1 is reported as an error.
    ''' </summary>
    Private Sub LizenzKey_Schreiben(ByVal Liz As String, ByVal Simulingkey As Boolean)
        Dim NeuerSetLizenseProzess As New System.Diagnostics.Process
        If SetLicenseExe = "" Then CompilerPfade_Lesen()
        NeuerSetLizenseProzess.StartInfo.FileName = SetLicenseExe
        If Simulingkey Then
            NeuerSetLizenseProzess.StartInfo.Arguments = "/ws " & Liz
        Else
            NeuerSetLizenseProzess.StartInfo.Arguments = "/w " & Liz
        End If
        NeuerSetLizenseProzess.StartInfo.CreateNoWindow = True
        NeuerSetLizenseProzess.StartInfo.UseShellExecute = True

        NeuerSetLizenseProzess.Start()
        NeuerSetLizenseProzess.WaitForExit()
        If NeuerSetLizenseProzess.ExitCode = -1 Then Fehlermeldung(eFehlermeldung.Fehler_beim_Schreiben_der_Lizens, "")
    End Sub

    Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ' Reading here means the flags are filled as soon as the form is constructed, before it is
        ' shown.
        LizenzKey_Lesen()
    End Sub

    ''' <summary>
    ''' Each of these four strings is XORed character by character with the first ten key
    ''' characters. The loops index positions 0 to 9, so every string must keep exactly ten
    ''' characters.
    ''' </summary>
    Private wort1 As String = "Ma Rc UsL1"
    Private wort2 As String = "L2J ae ger"
    Private Simuwort1 As String = "Ma Su UsL1"
    Private Simuwort2 As String = "L2J Su ger"

    ''' <summary>
    ''' A valid test key grants TiCoBasic, ADlab and ADbasic, with "-" in place of a version number.
    ''' </summary>
    Private Sub setzeGueltigen_Testkey(ByVal bis As String)
        Gueltig_fuer_ADbasic = True
        Gueltig_fuer_TiCoBasic = True
        Gueltig_fuer_ADlab = True
        Gueltig_fuer_ADbasic_Version = "-"
        Gueltiger_Testkey = True
        Gueltiger_Testkey_Laufzeit = bis
    End Sub

#Region "einlesen des Simulinklizenskeys"

    ''' <summary>
    ''' Layout of a 16-character key: the first ten characters are free text. The last six are two
    ''' groups of three hex digits derived from those ten. Upper-casing first makes the comparison
    ''' case-insensitive.
    ''' </summary>
    Private Function Simulink_Lizenzkey_OK(ByVal key As String) As Boolean
        key = key.ToUpper
        If key.Length <> 16 Then Return False


        'Langkey
        Dim klartextkey As String
        Dim cryptowort1 As String
        Dim cryptowort2 As String
        Dim schlussel1 As Integer
        Dim schlussel2 As Integer
        Dim cryptegen As Integer


#Region "Testkeys einlesen"
        ' A key counts as a test key when it starts with "TEST" and character 5 is not a space.
        ' Characters 4 and 5 give the expiry month, and 6 and 7 give the two-digit year.
        If key.IndexOf("TEST") = 0 And key.Chars(5) <> " "c Then

            klartextkey = key.Substring(0, 10)
            cryptowort1 = ""
            cryptowort2 = ""

            schlussel1 = 0
            schlussel2 = 0

            Dim i As Integer
            Dim c1 As Integer  'crypt(Wort)
            Dim c2 As Integer  'crypt(Key)
            ' Each key character is XORed with the same position of both strings. The codes of the
            ' two results are summed into schlussel1 and schlussel2.
            For i = 0 To 9
                c1 = Asc(Simuwort1.Chars(i))
                c2 = Asc(klartextkey.Chars(i))
                cryptegen = c1 Xor c2
                cryptowort1 &= Chr(cryptegen)

                c1 = Asc(Simuwort2.Chars(i))
                c2 = Asc(klartextkey.Chars(i))
                cryptegen = c1 Xor c2
                cryptowort2 &= Chr(cryptegen)

                schlussel1 += Asc(cryptowort1.Chars(i))
                schlussel2 += Asc(cryptowort2.Chars(i))
            Next

            ' The two check values are formed from the sums. ToString("X") gives hex, and the last
            ' three digits are kept. Example: 0x1A2B gives "1A2B" and then "A2B". A negative value
            ' such as -16 prints as "FFFFFFF0" and gives "FF0".
            cryptegen = (schlussel1 + schlussel2) * schlussel2 'erster Teil des Keys
            schlussel1 = (schlussel1 - schlussel2) * schlussel2  'zweiter Teil

            cryptowort1 = cryptegen.ToString("X")
            klartextkey += cryptowort1.Substring(cryptowort1.Length - 3, 3)

            cryptowort1 = schlussel1.ToString("X")
            klartextkey += cryptowort1.Substring(cryptowort1.Length - 3, 3)

            klartextkey = klartextkey.ToUpper

            If klartextkey <> key Then Return False


            Dim m As String = key.Chars(6) & key.Chars(7)
            Dim Jahr As Long
            Try
                Jahr = Integer.Parse(m)
            Catch ex As Exception
                Return False
            End Try
            ' The two-digit year "99" maps to 1999. Any other value adds 2000, so "25" becomes
            ' 2025.
            If Jahr = 99 Then
                Jahr = 1999
            Else
                Jahr += 2000
            End If
            ' A later year passes through the empty ElseIf. In the same year, the key stays valid
            ' through the end of month Monat.
            If Now.Date.Year > Jahr Then
                Return False
            ElseIf Now.Date.Year < Jahr Then
            Else
                Dim k As String = ""
                k = key.Chars(4) & key.Chars(5)
                Dim Monat As Long
                Try
                    Monat = Long.Parse(k)
                Catch ex As Exception
                    Return False
                End Try

                If Now.Date.Month > Monat Then Return False
            End If
            Return True

        Else

#End Region

            ' A non-test key of this kind needs 'S' at position 7 and a character not below '0' at
            ' position 9. The same checksum follows, using the Simu strings.
            If key.Chars(7) <> "S"c Then Return False
            If key.Chars(9) < "0"c Then Return False

            klartextkey = key.Substring(0, 10)
            cryptowort1 = ""
            cryptowort2 = ""

            schlussel1 = 0
            schlussel2 = 0

            Dim i As Integer
            Dim c1 As Integer  'crypt(Wort)
            Dim c2 As Integer  'crypt(Key)
            For i = 0 To 9
                c1 = Asc(Simuwort1.Chars(i))
                c2 = Asc(klartextkey.Chars(i))
                cryptegen = c1 Xor c2
                cryptowort1 &= Chr(cryptegen)

                c1 = Asc(Simuwort2.Chars(i))
                c2 = Asc(klartextkey.Chars(i))
                cryptegen = c1 Xor c2
                cryptowort2 &= Chr(cryptegen)

                schlussel1 += Asc(cryptowort1.Chars(i))
                schlussel2 += Asc(cryptowort2.Chars(i))
            Next

            cryptegen = (schlussel1 + schlussel2) * schlussel2 'erster Teil des Keys
            schlussel1 = (schlussel1 - schlussel2) * schlussel2  'zweiter Teil

            cryptowort1 = cryptegen.ToString("X")
            klartextkey += cryptowort1.Substring(cryptowort1.Length - 3, 3)

            cryptowort1 = schlussel1.ToString("X")
            klartextkey += cryptowort1.Substring(cryptowort1.Length - 3, 3)

            klartextkey = klartextkey.ToUpper

            If klartextkey = key Then
                Return True
            Else
                Return False
            End If
        End If
    End Function

#End Region

#Region "einlesen des normalen Lizenskeys"

    ''' <summary>
    ''' All flags are cleared first. Version2, Version3 and the ADbasic fields are then set from
    ''' characters 8 and 9 before the checksum is compared, so they can hold values even when this
    ''' returns False.
    ''' </summary>
    Private Function Lizenzkey_OK(ByVal key As String) As Boolean
        key = key.ToUpper
        Version2 = False
        Version3 = False
        Gueltig_fuer_ADbasic = False
        Gueltig_fuer_TiCoBasic = False
        Gueltig_fuer_ADlab = False
        Gueltig_fuer_ADbasic_Version = ""
        Gueltiger_Testkey = False
        Testkey = False
        If key.Length <> 16 Then Return False


        'Langkey
        Dim klartextkey As String
        Dim cryptowort1 As String
        Dim cryptowort2 As String
        Dim schlussel1 As Integer
        Dim schlussel2 As Integer
        Dim cryptegen As Integer


#Region "Testkeys einlesen"
        If key.IndexOf("TEST") = 0 And key.Chars(5) <> " "c Then
            ' Test keys need character 8 to be at least '3' and character 9 at least '0'.
            If key.Chars(8) < "3"c Then Return False
            If key.Chars(9) < "0"c Then Return False

            klartextkey = key.Substring(0, 10)
            cryptowort1 = ""
            cryptowort2 = ""

            schlussel1 = 0
            schlussel2 = 0

            Dim i As Integer
            Dim c1 As Integer  'crypt(Wort)
            Dim c2 As Integer  'crypt(Key)
            For i = 0 To 9
                c1 = Asc(wort1.Chars(i))
                c2 = Asc(klartextkey.Chars(i))
                cryptegen = c1 Xor c2
                cryptowort1 &= Chr(cryptegen)

                c1 = Asc(wort2.Chars(i))
                c2 = Asc(klartextkey.Chars(i))
                cryptegen = c1 Xor c2
                cryptowort2 &= Chr(cryptegen)

                schlussel1 += Asc(cryptowort1.Chars(i))
                schlussel2 += Asc(cryptowort2.Chars(i))
            Next

            cryptegen = (schlussel1 + schlussel2) * schlussel2 'erster Teil des Keys
            schlussel1 = (schlussel1 - schlussel2) * schlussel2  'zweiter Teil

            cryptowort1 = cryptegen.ToString("X")
            klartextkey += cryptowort1.Substring(cryptowort1.Length - 3, 3)

            cryptowort1 = schlussel1.ToString("X")
            klartextkey += cryptowort1.Substring(cryptowort1.Length - 3, 3)

            klartextkey = klartextkey.ToUpper

            If klartextkey <> key Then Return False


            Dim m As String = key.Chars(6) & key.Chars(7)
            Dim Jahr As Long
            Try
                Jahr = Integer.Parse(m)
            Catch ex As Exception
                Return False
            End Try
            If Jahr = 99 Then
                Jahr = 1999
            Else
                Jahr += 2000
            End If
            If Now.Date.Year > Jahr Then
                Return False
            End If

            Dim k As String = ""
            k = key.Chars(4) & key.Chars(5)
            Dim Monat As Long
            Try
                Monat = Long.Parse(k)
            Catch ex As Exception
                Return False
            End Try
            Dim Laufzeit As String = Monat.ToString("00") & "/" & Jahr.ToString
            ' Testkey is set before the expiry check. An expired test key therefore leaves Testkey
            ' True and Gueltiger_Testkey False, which Erlaubnis maps to Demomode.
            Testkey = True
            If Now.Date.Year < Jahr Then
                setzeGueltigen_Testkey(Laufzeit)
            Else
                If Now.Date.Month > Monat Then
                    Return False
                Else
                    setzeGueltigen_Testkey(Laufzeit)
                End If
            End If
            Return True

        Else

#End Region


            ' Character 8 selects the tier. '0'–'2' gives Version2 (bis_T8), '3' gives Version3
            ' (bis_T9), and '4'–'9' gives neither, so a valid key reaches alle.
            If key.Chars(8) < "3"c Then
                Version2 = True
            Else
                Version2 = False
                If key.Chars(8) < "4"c Then
                    Version3 = True
                Else
                    Version3 = False
                End If
            End If
            If key.Chars(8) < "0"c Or key.Chars(8) > "9"c Then Return False
            If key.Chars(9) < "0"c Or key.Chars(9) > "9"c Then Return False

            ' ADbasic is valid unless characters 8 and 9 are both '0'. For example, "41" gives the
            ' version "4.1".
            Gueltig_fuer_ADbasic = key.Chars(8) <> "0"c Or key.Chars(9) <> "0"c
            Gueltig_fuer_ADbasic_Version = If(Gueltig_fuer_ADbasic, key.Chars(8) & "." & key.Chars(9), "")

            klartextkey = key.Substring(0, 10)
            cryptowort1 = ""
            cryptowort2 = ""

            schlussel1 = 0
            schlussel2 = 0

            Dim i As Integer
            Dim c1 As Integer  'crypt(Wort)
            Dim c2 As Integer  'crypt(Key)
            For i = 0 To 9
                c1 = Asc(wort1.Chars(i))
                c2 = Asc(klartextkey.Chars(i))
                cryptegen = c1 Xor c2
                cryptowort1 &= Chr(cryptegen)

                c1 = Asc(wort2.Chars(i))
                c2 = Asc(klartextkey.Chars(i))
                cryptegen = c1 Xor c2
                cryptowort2 &= Chr(cryptegen)

                schlussel1 += Asc(cryptowort1.Chars(i))
                schlussel2 += Asc(cryptowort2.Chars(i))
            Next

            cryptegen = (schlussel1 + schlussel2) * schlussel2 'erster Teil des Keys
            schlussel1 = (schlussel1 - schlussel2) * schlussel2  'zweiter Teil

            cryptowort1 = cryptegen.ToString("X")
            klartextkey += cryptowort1.Substring(cryptowort1.Length - 3, 3)

            cryptowort1 = schlussel1.ToString("X")
            klartextkey += cryptowort1.Substring(cryptowort1.Length - 3, 3)

            klartextkey = klartextkey.ToUpper

            If klartextkey = key Then
                ' Only after the checksum matches do '_' at positions 6 and 7 enable TiCoBasic and
                ' ADlab.
                Gueltig_fuer_TiCoBasic = key.Chars(6) = "_"
                Gueltig_fuer_ADlab = key.Chars(7) = "_"
                Return True
            Else
                Return False
            End If
        End If
    End Function

#End Region


    ''' <summary>
    ''' The normal key format is tried first, then the second kind. Both checks change the flags.
    ''' LizenzKey_Lesen then rebuilds every flag from what the registry holds, on success and on
    ''' failure alike.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        If Lizenzkey_OK(TBLizens.Text) Then
            LizenzKey_Schreiben(TBLizens.Text, False)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        ElseIf Simulink_Lizenzkey_OK(TBLizens.Text) Then
            LizenzKey_Schreiben(TBLizens.Text, True)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Fehlermeldung(eFehlermeldung.Falscher_Lizenskey, "")
        End If
        LizenzKey_Lesen()
        TBLizens.Text = ""
    End Sub

    Private Sub FLizenz_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        ' Opens the help topic with the number 131219 through FHauptform.
        FHauptform.FensterHilfe_Aufrufen(131219)
    End Sub
    Private Sub FLizenz_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Replaces "ADbasic" with "TiCoBasic" in Label1's text each time the form loads.
        Label1.Text = Label1.Text.Replace("ADbasic", "TiCoBasic")
    End Sub
End Class
