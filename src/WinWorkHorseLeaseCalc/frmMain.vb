Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This read also loads the settings that the debug window lists.
        If Global.My.Settings.AppTitle <> "" Then Me.Text = Global.My.Settings.AppTitle
    End Sub

    Private Sub btnDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDebug.Click
        frmDebug.myshow(Me)
    End Sub

End Class
