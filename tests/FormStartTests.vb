''' <summary>
''' Checks what the form shows when it starts and how it handles a damaged data file. The title must
''' contain the assembly version, the first of four named tabs must be selected, and the logo must
''' have an image. A bad file raises exactly one message box, the next start raises none, and
''' defaults such as 649 stay in place.
''' </summary>
Public Class FormStartTests
    Inherits FormDriver

    <Fact>
    Public Sub FormOpensWithVersionTabsAndLogo()
        Dim Form As D3350 = StartForm()

        Assert.Contains(" -- Version " & GetType(D3350).Assembly.GetName().Version.ToString(), Form.Text)
        Dim Tabs As TabControl = CType(Form.Controls.Find("superTabControl4", True).Single(), TabControl)
        Assert.Equal({"Charger/Control", "Monitor Status/Alarms", "Set Alarms", "Hardware Config"},
                     Tabs.TabPages.Cast(Of TabPage).Select(Function(Page) Page.Text).ToArray())
        Assert.Equal(0, Tabs.SelectedIndex)
        Assert.NotNull(Form.Logo.Image)
    End Sub

    <Fact>
    Public Sub DamagedDataFileIsReportedAndDefaultsStand()
        IO.File.WriteAllText("LTC3350Data.dat", "not a data file")

        Dim Form As D3350 = Nothing
        Assert.Single(AnswerMessageBoxes(Sub() Form = StartForm()))
        Form.Close()

        Assert.Empty(AnswerMessageBoxes(Sub() Form = StartForm()))
        Assert.Equal("649", Form.RupVOUTval.Text)
    End Sub
End Class
