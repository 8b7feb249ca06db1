''' <summary>
''' Shows the application's title and version from the assembly info when it loads, and closes when
''' OK is clicked.
''' </summary>
Public Class sn_about

    Private Sub sn_about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbl_title.Text = My.Application.Info.Title
        lbl_version.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Me.Close()
    End Sub
End Class
