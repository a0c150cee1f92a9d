Public Class Form1Tests

    ''' <summary>The service stand-in, started on the port of the program's own setting.</summary>
    Private NotInheritable Class Service
        Implements IDisposable

        Private ReadOnly process As Process
        ''' <summary>
        ''' The async output callback fills this queue, so NextLine can wait with a timeout instead
        ''' of blocking on the stream.
        ''' </summary>
        Private ReadOnly lines As New Concurrent.BlockingCollection(Of String)

        Public Sub New()
            ' Taking the port from the generated client's default Url keeps the service on the
            ' address apicall posts to.
            Dim port = New Uri(New ExigoApi().Url).Port
            Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ExigoApiService.exe")
            process = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' Data is Nothing once the output stream closes, so that end marker is kept out of the
            ' queue.
            AddHandler process.OutputDataReceived, Sub(sender, e) If e.Data IsNot Nothing Then lines.Add(e.Data)
            process.BeginOutputReadLine()
            ' Waiting for this line stops a test from posting before the listener has started.
            Assert.StartsWith("Listening", NextLine())
        End Sub

        Public Function NextLine() As String
            Dim line As String = Nothing
            ' On timeout TryTake returns False and leaves line as Nothing, so the caller's assert
            ' fails instead of hanging.
            lines.TryTake(line, TimeSpan.FromSeconds(30))
            Return line
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' The service loops forever, so it must be killed. WaitForExit lets the port come free
            ' before the next test starts its own service.
            process.Kill()
            process.WaitForExit()
            process.Dispose()
        End Sub
    End Class

    ''' <summary>Form1 with its four boxes typed into, as a user fills them.</summary>
    Private Shared Function TypedForm() As ImportCommissionAdjustments.Form1
        Dim form As New ImportCommissionAdjustments.Form1
        form.Controls("MetroTextBox1").Text = "100"
        form.Controls("MetroTextBox4").Text = "101"
        form.Controls("MetroTextBox2").Text = "1"
        form.Controls("MetroTextBox3").Text = "7"
        Return form
    End Function

    <Fact>
    Public Sub TypedBoxesAndTheRowReachTheService()
        Using service As New Service, form = TypedForm()
            Dim answer = form.apicall("1001", "12.5")

            Assert.DoesNotContain("Error", answer)
            ' The count is 1 because each test gets a new process with an empty store.
            Assert.Equal("Stored override 1: customer 1001, override ID 7, qualifies True, period type 1, start period 100, end period 101, amount 12.5", service.NextLine())
        End Using
    End Sub

    <Fact>
    Public Sub RowWithANonNumericCustomerComesBackAsAnErrorAndStoresNothing()
        Using service As New Service, form = TypedForm()
            Assert.StartsWith("Error: ", form.apicall("C-17", "5"))

            ' Stored override 1 shows that the refused row added nothing and that later calls
            ' still go through.
            form.apicall("1002", "5")
            Assert.StartsWith("Stored override 1: customer 1002,", service.NextLine())
        End Using
    End Sub

    <Fact>
    Public Sub RefusedRequestComesBackAsAnError()
        ' No service listens on the configured address, so the connection is refused.
        Using form = TypedForm()
            Assert.StartsWith("Error: ", form.apicall("1001", "12.5"))
        End Using
    End Sub

    <Fact>
    Public Sub ProcessOverridesBeforeAFileIsPickedShowsAMessageInsteadOfFailing()
        ' The timer closes every window other than the form, the message box included, so the
        ' modal message cannot block the click.
        Using form = TypedForm(), closer As New System.Windows.Forms.Timer With {.Interval = 200}
            Dim messageShown = False
            AddHandler closer.Tick, Sub()
                                        For Each window In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form)().ToArray()
                                            If window IsNot form Then messageShown = True : window.Close()
                                        Next
                                    End Sub
            form.Show()
            closer.Start()

            DirectCast(form.Controls("MetroButton1"), System.Windows.Forms.Button).PerformClick()

            Assert.True(messageShown)
        End Using
    End Sub

    <Fact>
    Public Sub ClientDropsDefaultCredentialsForARemoteAddressUnlessTheyWereSetExplicitly()
        ' The configured address is on localhost, which the client treats as local.
        Dim implicit As New ExigoApi
        ' True because the configured address is on localhost. The remote Url below turns it off.
        Assert.True(implicit.UseDefaultCredentials)
        implicit.Url = "https://api.example.com/ExigoApi.asmx"
        Assert.False(implicit.UseDefaultCredentials)

        Dim explicitlySet As New ExigoApi With {.UseDefaultCredentials = True}
        explicitlySet.Url = "https://api.example.com/ExigoApi.asmx"
        ' Once set explicitly, the value outlasts a change of Url.
        Assert.True(explicitlySet.UseDefaultCredentials)
    End Sub
End Class
