''' <summary>The saved settings, Hardware Config and Set Alarms buttons, CAP scale and SMBALERT.</summary>
Public Class FormMemberTests
    Inherits FormDriver

    <Fact>
    Public Sub AppliedSettingsAreThereAtTheNextStart()
        ' Both forms run in the same working folder, so the data file the first one saves is the
        ' one the second one loads.
        Dim First As D3350 = StartForm()
        First.RupVOUTval.Text = "700"
        Handle(First, "cmdApply_Click")
        Enter(First, First.VINUVBox, "11.5")
        Handle(First, "cmdAApply_Click")
        Dim Level As String = First.VINUVBox.Text
        First.Close()

        Dim Second As D3350 = StartForm()

        Assert.Equal("700", Second.RupVOUTval.Text)
        Assert.Equal(Level, Second.VINUVBox.Text)
    End Sub

    <Fact>
    Public Sub CheckingCAPScaleWritesBit3AndShowsMilliFarads()
        Dim Form As D3350 = StartForm()

        ' Checking the box alone writes 0008 to register 17, shows that value, and relabels both
        ' the box and the capacitance unit.
        Form.CheckCAPScale.Checked = True

        Assert.Equal("0008", Form.CntlRegRead.Text)
        Assert.Equal("0008", Form.ReadRegister("17"))
        Assert.Equal("SMALL", Form.CheckCAPScale.Text)
        Assert.Equal("mF", Form.Label124.Text)
    End Sub

    <Fact>
    Public Sub CAPScaleUpdatedWithGPIEnableIsReadBackInMilliFarads()
        Dim Form As D3350 = StartForm()
        ' With update turned off, the write happens only through WriteStopButton_Click. 000A is
        ' the CAP scale bit 0008 plus 0002 from GPI enable.
        Form.CheckUpdateEN.Checked = False
        Form.CheckCAPScale.Checked = True
        Form.CheckGPIEn.Checked = True

        Handle(Form, "WriteStopButton_Click")

        Assert.Equal("000A", Form.ReadRegister("17"))
        Assert.Equal("mF", Form.Label124.Text)
    End Sub

    <Fact>
    Public Sub HardwareConfigCancelAndRestoreDefaults()
        Dim Form As D3350 = StartForm()

        Form.RupVOUTval.Text = "700"
        ' Cancel puts back the last applied value, here the default 649, and drops the typed 700.
        Handle(Form, "cmdRCancel_Click")
        Assert.Equal("649", Form.RupVOUTval.Text)

        Form.RupVOUTval.Text = "700"
        Form.RBalval.Text = "50"
        Handle(Form, "cmdApply_Click")
        ' Apply copies the typed text into the RupVOUT field as a Single.
        Assert.Equal(700.0F, Form.RupVOUT)
        ' Restore resets all three boxes, including OPEN for the balance resistor, and resets the
        ' field as well as the text.
        Handle(Form, "RestoreRdefaults_Click")
        Assert.Equal({"649", "162", "OPEN"}, {Form.RupVOUTval.Text, Form.RloVOUTval.Text, Form.RBalval.Text})
        Assert.Equal(649.0F, Form.RupVOUT)
        Assert.Equal(Color.White, Form.RupVOUTval.BackColor)
    End Sub

    <Fact>
    Public Sub OpenUpperCAP1ResistorAddsNoTestCurrent()
        Dim Form As D3350 = StartForm()
        ' With the upper CAP1 resistor OPEN, changing the lower one from OPEN to 100 must leave
        ' the total test current text unchanged.
        Form.RupCAP1val.Text = "OPEN"
        Form.RloCAP1val.Text = "OPEN"
        Handle(Form, "cmdApply_Click")
        Dim Total As String = Form.ITestTotalval.Text

        Form.RloCAP1val.Text = "100"
        Handle(Form, "cmdApply_Click")

        Assert.Equal(Total, Form.ITestTotalval.Text)
    End Sub

    <Fact>
    Public Sub VOUTDividerOutOfRangeIsPutBack()
        Dim Form As D3350 = StartForm()

        ' A 1 over 1000 divider is rejected. Apply raises exactly one message box and restores 649
        ' and 162 in the boxes and in the field.
        Form.RupVOUTval.Text = "1"
        Form.RloVOUTval.Text = "1000"
        Dim Warnings As List(Of String) = AnswerMessageBoxes(Sub() Handle(Form, "cmdApply_Click"))

        Assert.Single(Warnings)
        Assert.Equal({"649", "162"}, {Form.RupVOUTval.Text, Form.RloVOUTval.Text})
        Assert.Equal(649.0F, Form.RupVOUT)

        ' A 300 over 100 divider applies with no message box.
        Form.RupVOUTval.Text = "300"
        Form.RloVOUTval.Text = "100"
        Assert.Empty(AnswerMessageBoxes(Sub() Handle(Form, "cmdApply_Click")))
        Assert.Equal(300.0F, Form.RupVOUT)
    End Sub

    <Fact>
    Public Sub AlarmRestoreDefaultsWritesTheDefaultLevels()
        Dim Form As D3350 = StartForm()
        Enter(Form, Form.VINUVBox, "11.5")
        Handle(Form, "cmdAApply_Click")

        Handle(Form, "cmdARestore_Click")

        ' 10.8003 V is the default level that restore writes. Its code is computed the same way as
        ' an applied level's.
        Dim Code As String = Hex(Math.Round(10.8003 / Form.VINVOUTLSB)).PadLeft(4, "0"c)
        Assert.Equal(Code, Form.ReadRegister("0B"))
        Assert.Equal(Code, Form.VINUVReadBox.Text)
        Assert.Equal("10.8003", Form.VINUVBox.Text)
    End Sub

    <Fact>
    Public Sub SMBAlertIsDetectedAndCleared()
        ' Register 01 has the same bit set as alarm register 1D, so the read reports an alert. In
        ' the next test, 01=0020 does not match, and no alert is reported.
        Dim Form As D3350 = StartForm("1D=0010", "01=0010")

        Handle(Form, "ReadStatButton_Click")
        Assert.Equal("SMBALERT Detected", Form.LabelAlarm.Text)
        Assert.Equal(Color.LightCoral, Form.LabelAlarm.BackColor)

        ' cmdSMBUS_Click clears the alert and turns the label green.
        Handle(Form, "cmdSMBUS_Click")
        Assert.Equal("No SMBALERT Detected", Form.LabelAlarm.Text)
        Assert.Equal(Color.PaleGreen, Form.LabelAlarm.BackColor)
    End Sub

    <Fact>
    Public Sub UnmaskedAlarmRaisesNoSMBAlert()
        Dim Form As D3350 = StartForm("1D=0010", "01=0020")

        Handle(Form, "ReadStatButton_Click")

        Assert.Equal("No SMBALERT Detected", Form.LabelAlarm.Text)
    End Sub

    <Fact>
    Public Sub LinduinoTakesAMaskedAlarmAsTheSMBAlert()
        Dim Form As D3350 = StartForm("1D=0010", "01=0010")
        ' With this flag set, the read-all path finds the alert again from the same masked alarm,
        ' even after a clear.
        Form.Linduino = True

        Handle(Form, "cmdSMBUS_Click")
        Handle(Form, "ReadAllButton_Click")

        Assert.Equal("SMBALERT Detected", Form.LabelAlarm.Text)
    End Sub
End Class
