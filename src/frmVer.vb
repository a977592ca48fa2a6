''' <summary>
''' About window showing the application's title and version, closed by its OK button.
''' </summary>
Public Class frmVer

    ''' <summary>
    ''' Form Load
    ''' </summary>
    Private Sub frmVer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '--- アセンブリのタイトルとバージョンを表示
        lblTitle.Text = My.Application.Info.Title
        ' The version-menu test compares this with the assembly version, prefix included.
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString

    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Me.Close()

    End Sub

End Class
