''' <summary>
''' When first shown, opens FLizenz modally over itself if FLizenz reports demo mode;
''' FensterHilfe_Aufrufen opens the .chm named like the executable at a topic id.
''' </summary>
Public Class FHauptform
    Inherits System.Windows.Forms.Form

    Public Sub FensterHilfe_Aufrufen(ByVal id As Integer)
        Help.ShowHelp(Me, IO.Path.ChangeExtension(Application.ExecutablePath, ".chm"), HelpNavigator.TopicId, id.ToString)
    End Sub

    Private Sub FHauptform_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If FLizenz.Demomode() Then FLizenz.ShowDialog(Me)
    End Sub
End Class
