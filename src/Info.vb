''' <summary>
''' Dialog that shows the application path as a clickable link and the product version, with one
''' button to close it and another to show or hide a tip.
''' </summary>
Public Class Info

    Private Sub Anwendungspfad_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Anwendungspfad.LinkClicked

        Process.Start(AppPath())

    End Sub

    Private Sub Info_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.Anwendungspfad.Text = AppPath()
        Me.Label5.Text = "V" & Application.ProductVersion
        Me.Button1.Focus()

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' The label's visible text is used as the target, so editing that text changes where the
        ' link leads.
        Process.Start(LinkLabel1.Text)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Me.Close()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Each click flips visibility, so repeated clicks alternate between showing and hiding.
        Me.Tipp.Visible = Not Me.Tipp.Visible

    End Sub

End Class
