''' <summary>
''' Labels the About box with the running application's version when it loads.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LabelVersion.Text = "バージョン " & My.Application.Info.Version.ToString()
    End Sub

End Class
