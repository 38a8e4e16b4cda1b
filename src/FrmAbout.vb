''' <summary>
''' The About box: the program's name, version and date, and the copyright line as Form1 shows it.
''' </summary>
Public Class FrmAbout

    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString & " (" & Form1.ProgDate & ")"
        lblCopyright.Text = "Copyright © 2017-" & Year(Now).ToString & " Jordan Reed - All rights reserved."
    End Sub

    Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
