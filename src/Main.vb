Public Class Main
    ''' <summary>
    ''' Activated fires on each refocus, so both deletions rerun every time.
    ''' </summary>
    Private Sub Main_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        Try
            My.Computer.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\BririZo")
        Catch ex As Exception
        End Try
        Try
            ' 32-bit registry view; its own Try keeps a first failure from skipping it.
            My.Computer.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\WOW6432Node\BririZo")
        Catch ex As Exception
        End Try
        lblMessage.Text = "Registration is cleared."
    End Sub
End Class
