''' <summary>
''' Info window: the program's title, version and copyright from My.Application.Info.
''' </summary>
Public Class FInfo

    Private Sub FInfo_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        LabelTitolo.Text = My.Application.Info.Title
        LabelVersione.Text = "Version " & My.Application.Info.Version.ToString
        LabelCopyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub BtnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnOK.Click
        Close()
    End Sub
End Class
