''' <summary>
''' Checks licence handling, each test first storing a key, or none, with Key_Speichern before
''' creating a form. With no key or a wrong one, FLizenz is in demo mode, Darf_Make_Bin_Make_Lib is
''' False, and MakeLizensOK opens a modal form, which Dialog_Bedienen closes, then returns False. In
''' the licence dialog each OK click with a wrong or empty key must bring up a modal form for the
''' nested Dialog_Bedienen to close, keep DialogResult at None and clear TBLizens; ButtonCancel then
''' returns Cancel. FHauptformTests checks that showing the main form without a key opens FLizenz
''' owned by it.
''' </summary>
Public Class FLizenzTests

    <Theory>
    <InlineData(Nothing)>
    <InlineData("WRONGKEY00000000")>
    Public Sub Ohne_gueltigen_Key_Demomode_und_kein_Make(ByVal Key As String)
        Key_Speichern(Key)
        Dim Lizenz As New FLizenz
        Assert.True(Lizenz.Demomode())
        Assert.False(Lizenz.Darf_Make_Bin_Make_Lib())
        Dim Ergebnis As Boolean = True
        Assert.NotNull(Dialog_Bedienen(Sub() Ergebnis = Lizenz.MakeLizensOK()))
        Assert.False(Ergebnis)
    End Sub

    <Fact>
    Public Sub Falscher_oder_leerer_Key_bleibt_im_Dialog_Cancel_bricht_ab()
        Key_Speichern(Nothing)
        Dim Lizenz As New FLizenz
        Dim Feld As Control = Lizenz.Controls("TBLizens")
        Dim Ergebnis As DialogResult
        Dim Nach_OK As New List(Of String)
        Dialog_Bedienen(Sub() Ergebnis = Lizenz.ShowDialog(),
                        Sub(Dialog)
                            For Each Key As String In {"WRONGKEY00000000", ""}
                                Feld.Text = Key
                                Dim Meldung As Form = Dialog_Bedienen(Sub() CType(Dialog.Controls("ButtonOK"), Button).PerformClick())
                                Nach_OK.Add((Meldung IsNot Nothing) & " " & Dialog.DialogResult.ToString & " '" & Feld.Text & "'")
                            Next
                            CType(Dialog.Controls("ButtonCancel"), Button).PerformClick()
                        End Sub)
        Assert.Equal({"True None ''", "True None ''"}, Nach_OK)
        Assert.Equal(DialogResult.Cancel, Ergebnis)
    End Sub

End Class

Public Class FHauptformTests

    <Fact>
    Public Sub Start_ohne_Key_zeigt_den_Lizenzdialog()
        Key_Speichern(Nothing)
        Dim Hauptform As New FHauptform
        Dim Dialog As Form = Dialog_Bedienen(Sub()
                                                 Hauptform.Show()
                                                 Application.DoEvents()
                                             End Sub)
        Assert.IsType(Of FLizenz)(Dialog)
        Assert.Same(Hauptform, Dialog.Owner)
        Assert.True(Hauptform.Visible)
        Hauptform.Close()
    End Sub

End Class
