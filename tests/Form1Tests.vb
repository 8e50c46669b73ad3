Public Class Form1Tests

    ' Starts the program through its own entry point, clicks "Show it!" and answers every box with OK.
    <Fact>
    Public Sub StartOpensMivaraAndShowItRunsTheWholeChainThenCloses()
        Dim window As Form = Nothing
        Dim button As Control = Nothing
        Dim text As String = Nothing
        Dim hasIcon As Boolean
        Dim captions As New List(Of String)
        Dim clock = Stopwatch.StartNew()
        Dim timer As New Timer With {.Interval = 10}
        AddHandler timer.Tick,
            Sub()
                ' A chain that never ends stops the program here, so the test fails instead of hanging.
                If clock.Elapsed.TotalSeconds > 60 Then Application.Exit()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    If TypeOf f Is Global.www.mivara.ucoz.com.Form1 Then
                        If window Is Nothing AndAlso f.Visible Then
                            window = f
                            button = f.Controls("Button1")
                            text = f.Controls("TextBox1").Text
                            hasIcon = f.Icon IsNot Nothing
                            ' The click runs after this Tick returns, so the timer goes on ticking in the modal chain.
                            f.BeginInvoke(New MethodInvoker(AddressOf CType(button, Button).PerformClick))
                        End If
                    ElseIf f.Visible AndAlso f.DialogResult = DialogResult.None Then
                        captions.Add(f.Text)
                        f.DialogResult = DialogResult.OK
                    End If
                Next
            End Sub
        timer.Start()

        GetType(Global.www.mivara.ucoz.com.Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        timer.Dispose()

        Assert.True(clock.Elapsed.TotalSeconds <= 60, "the chain did not end with the window closed")
        Assert.Equal("Mivara", window.Text)
        Assert.Equal("Show it!", button.Text)
        Assert.Equal("Wanna know the secret of mivara click on 'show it'", text)
        Assert.True(hasIcon)
        Assert.Equal(198, captions.Count)
        Assert.Equal(3, captions.Where(Function(c) c <> " ").Count())
        Assert.True(window.IsDisposed)
        Assert.Empty(Application.OpenForms)
    End Sub

End Class
