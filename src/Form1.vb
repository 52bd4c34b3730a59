Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Each label is overwritten, so nothing needs clearing first.
    ''' </summary>
    Private Sub btnNice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNice.Click
        lblOut1.Text = "You are nice."
        lblOut2.Text = "You will be a great programmer."
        lblOut3.Text = "You are very good looking."
    End Sub

    ''' <summary>
    ''' Sets all three labels, so any text left by btnNice is fully replaced.
    ''' </summary>
    Private Sub btnNasty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNasty.Click
        lblOut1.Text = "You are nasty."
        lblOut2.Text = "You will never be a programmer."
        lblOut3.Text = "You are very ugly."
    End Sub
End Class
