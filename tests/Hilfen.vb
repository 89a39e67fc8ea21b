<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Hilfen
    Private Registrierung As String

    ' Stores Key where FLizenz reads the licence key, or none when Key is Nothing; the registry lies in a temporary folder.
    Public Sub Key_Speichern(ByVal Key As String)
        If Registrierung Is Nothing Then
            Registrierung = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
            Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Registrierung)
        End If
        Dim Pfad As String = "SOFTWARE\\Classes\\Services\\SuCDGen.Ide.3"
        Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree(Pfad, False)
        If Key IsNot Nothing Then Microsoft.Win32.Registry.LocalMachine.CreateSubKey(Pfad).SetValue("EditFlags", Key)
    End Sub

    ' Runs Aktion and answers the newest modal form that it opens: with Antwort, else by closing it. Returns that form, or Nothing.
    Public Function Dialog_Bedienen(ByVal Aktion As Action, Optional ByVal Antwort As Action(Of Form) = Nothing) As Form
        Dim Dialog As Form = Nothing
        Dim Uhr As New Timer With {.Interval = 100}
        AddHandler Uhr.Tick, Sub()
                                 Dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                                 If Dialog Is Nothing Then Return
                                 Uhr.Stop()
                                 If Antwort Is Nothing Then Dialog.Close() Else Antwort(Dialog)
                             End Sub
        Uhr.Start()
        Aktion()
        Uhr.Dispose()
        Return Dialog
    End Function
End Module
