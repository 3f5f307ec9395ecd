''' <summary>
''' Drives the app through Form1: one test runs Main on an STA thread, waits for the form and its
''' button, closes it and expects Main to return. The other redirects XDG_CONFIG_HOME, clicks the
''' button and waits for an autostart folder. WaitFor polls each condition for up to 20 seconds.
''' </summary>
Public Class JobTests

  Private Shared Function WaitFor(condition As Func(Of Boolean)) As Boolean
    Dim deadline = DateTime.Now.AddSeconds(20)
    While Not condition() AndAlso DateTime.Now < deadline
      Thread.Sleep(100)
    End While
    ' Checking once more after the loop lets a condition met right at the deadline still pass.
    Return condition()
  End Function

  <Test>
  Public Sub StartShowsForm1AndMainReturnsWhenItCloses()
    Dim main As New Thread(Sub() Global.OpenStartupDir.My.MyApplication.Main(New String() {}))
    main.SetApartmentState(ApartmentState.STA)
    main.Start()
    Dim form As Form1 = Nothing
    Assert.That(WaitFor(Function()
                          form = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
                          Return form IsNot Nothing AndAlso form.btnスタートアップフォルダを開く IsNot Nothing
                        End Function), "Form1 with its button was not shown")
    ' The form belongs to the Main thread, so it is closed through Invoke.
    form.Invoke(New Action(AddressOf form.Close))
    Assert.That(main.Join(20000), "Main did not return")
  End Sub

  <Test, Apartment(ApartmentState.STA)>
  Public Sub ButtonHasExplorerOpenTheStartupFolder()
    ' A random temp path makes it unlikely that the autostart folder exists before the click.
    Dim config = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", config)
    Using form As New Form1()
      form.Show()
      form.btnスタートアップフォルダを開く.PerformClick()
      Assert.That(WaitFor(Function() Directory.Exists(Path.Combine(config, "autostart"))))
    End Using
  End Sub
End Class
