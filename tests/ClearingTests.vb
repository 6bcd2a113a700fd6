Public Class ClearingTests
    Private Shared ReadOnly Keys As String() = {"SOFTWARE\BririZo", "SOFTWARE\WOW6432Node\BririZo"}

    Private Shared Sub MakeKey(name As String)
        Using key = Registry.LocalMachine.CreateSubKey(name), subKey = key.CreateSubKey("Sub")
            key.SetValue("Serial", "x")
        End Using
    End Sub

    Private Shared Function Cleared() As Boolean
        Return Array.TrueForAll(Keys, Function(name)
                                          Using key = Registry.LocalMachine.OpenSubKey(name)
                                              Return key Is Nothing
                                          End Using
                                      End Function)
    End Function

    Private Shared Function WaitFor(done As Func(Of Boolean)) As Boolean
        Dim until = Date.Now.AddSeconds(30)
        Do Until done() OrElse Date.Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        Return done()
    End Function

    <Fact>
    Public Sub StartedProgramClearsBothKeys()
        MakeKey(Keys(0)) : MakeKey(Keys(1))
        Using program = Process.Start(New Uri(GetType(Main).Assembly.CodeBase).LocalPath)
            Try
                Assert.True(WaitFor(AddressOf Cleared))
            Finally
                program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub EachActivationClearsWhatIsThere()
        MakeKey(Keys(1))
        Using form As New Main
            form.Show()
            Assert.True(WaitFor(Function() form.Controls("lblMessage").Text = "Registration is cleared."))
            Assert.True(Cleared())
            MakeKey(Keys(0)) : MakeKey(Keys(1))
            Using other As New Form
                other.Show()
                WaitFor(Function() other.ContainsFocus)
            End Using
            form.Activate()
            Assert.True(WaitFor(AddressOf Cleared))
        End Using
    End Sub
End Class
