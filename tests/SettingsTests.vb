''' <summary>
''' Reads Settings.Default concurrently from eight thread-pool tasks, asserts each got the same
''' instance as the test thread, and that it reports IsSynchronized.
''' </summary>
Public Class SettingsTests
    <Fact>
    Public Sub DefaultIsOneSynchronizedObjectOnEveryThread()
        Dim taken = Task.WhenAll(Enumerable.Range(0, 8).Select(Function(i) Task.Run(Function() Settings.Default))).Result
        Assert.All(taken, Sub(s) Assert.Same(Settings.Default, s))
        Assert.True(Settings.Default.IsSynchronized)
    End Sub
End Class
