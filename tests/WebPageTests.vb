Imports System.IO

''' <summary>The button beside the product name hands the product's web page to the desktop's browser.</summary>
Public Class WebPageTests
    Inherits FormDriver

    <Fact>
    Public Sub ProductPageIsHandedToTheBrowser()
        Dim Form As D3350 = StartForm()
        ' BROWSER is pointed at a shell script that writes its first argument to a log, so the
        ' address handed over can be read back.
        Dim Script As String = Path.GetFullPath("browser.sh")
        Dim Log As String = Path.GetFullPath("browser.log")
        File.WriteAllText(Script, "printf '%s' ""$1"" > '" & Log & "'" & vbLf)
        Dim OldBrowser As String = Environment.GetEnvironmentVariable("BROWSER")
        Environment.SetEnvironmentVariable("BROWSER", "sh " & Script)
        Try
            Dim Messages As List(Of String) = AnswerMessageBoxes(Sub() Handle(Form, "cmdQSView_Click"))
            ' The script may finish after the handler returns, so the log is polled every 100 ms
            ' for up to 5 seconds until it has text.
            Dim Waited As Stopwatch = Stopwatch.StartNew()
            Do Until (File.Exists(Log) AndAlso File.ReadAllText(Log) <> "") OrElse Waited.ElapsedMilliseconds > 5000
                Threading.Thread.Sleep(100)
            Loop

            Assert.Empty(Messages)
            Assert.Equal("http://www.northwind-devices.example/search/searchResults.do?siteSearch=Search&siteCriteria=LTC3350", File.ReadAllText(Log))
        Finally
            ' The earlier BROWSER value is restored even if an assertion fails, because the
            ' variable is process-wide.
            Environment.SetEnvironmentVariable("BROWSER", OldBrowser)
        End Try
    End Sub
End Class
