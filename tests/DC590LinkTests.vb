''' <summary>The form's reads and writes through the DC590 link to the (stand-in) LTC3350.</summary>
Public Class DC590LinkTests
    Inherits FormDriver

    <Fact>
    Public Sub ReadValuesShowsStatusAndMeasurements()
        ' The presets give the registers that this read uses. Every expected text below follows
        ' from these values.
        Dim Form As D3350 = StartForm("1A=0003", "1B=0A21", "1C=0200", "1D=0010", "25=1000", "26=1A00", "2A=2500")

        Handle(Form, "ReadStatButton_Click")

        ' Register 1A holds 3 but the box shows 4, so the cell count is the stored value plus one.
        Assert.Equal("4", Form.NumCap.Text)
        Assert.Equal("0A21", Form.ChrgStatRead.Text)
        ' Each flag label shows its bit's state in parentheses. With 0A21, four flags read 1 and
        ' Boost reads 0.
        Assert.Equal({"Power Failed (1)", "CI Mode (1)", "CAP PGood (1)", "Buck (1)", "Boost (0)"},
                     {Form.LabelPFO.Text, Form.LabelCI.Text, Form.LabelCAPPG.Text, Form.LabelBuckOn.Text, Form.LabelBoostOn.Text})
        Assert.Equal("Power RTNed (1)", Form.LabelPowerReturned.Text)
        Assert.Equal("0010", Form.AlarmRead.Text)
        Assert.Equal("VIN UV (1)", Form.LabelVINUV.Text)
        ' Each measurement is compared with the raw code times the form's own scale. For example,
        ' 0x1000 (4096 counts) times VINVOUTLSB is shown to three places. Die temperature also
        ' subtracts an offset and keeps one place.
        Assert.Equal(Format(&H1000 * Form.VINVOUTLSB, "0.000"), Form.MVIN.Text)
        Assert.Equal(Format(&H1A00 * Form.VCAPLSB, "0.000"), Form.MVCAP.Text)
        Assert.Equal(Format(&H2500 * Form.DieTempLSB - Form.DieTempOffset, "0.0"), Form.MDTemp.Text)
    End Sub

    <Fact>
    Public Sub ReadAllShowsTheRegistersInTheirBoxes()
        Dim Form As D3350 = StartForm("01=0410", "02=0003", "04=0123", "06=1A2B")

        Handle(Form, "ReadAllButton_Click")

        ' Each register read goes to its own box as four hex digits: 01 to MAlarmRead, 02 to
        ' MMonRead, 04 to CAPESRReadBox and 06 to VSHUNTReadBox.
        Assert.Equal({"0410", "0003", "0123", "1A2B"},
                     {Form.MAlarmRead.Text, Form.MMonRead.Text, Form.CAPESRReadBox.Text, Form.VSHUNTReadBox.Text})
    End Sub

    <Fact>
    Public Sub AppliedAlarmLevelIsWrittenAndReadBack()
        Dim Form As D3350 = StartForm()

        Enter(Form, Form.VINUVBox, "11.5")
        Handle(Form, "cmdAApply_Click")

        ' The expected code is the volts divided by the LSB, rounded, in hex padded to four
        ' digits. The same text must be in register 0B and in the read-back box.
        Dim Code As String = Hex(Math.Round(11.5 / Form.VINVOUTLSB)).PadLeft(4, "0"c)
        Assert.Equal(Code, Form.ReadRegister("0B"))
        Assert.Equal(Code, Form.VINUVReadBox.Text)
        Assert.Equal(Color.White, Form.VINUVBox.BackColor)
    End Sub

    <Fact>
    Public Sub StartCAPESRBeforeAnyCellIsReadPulsesTheStartBit()
        Dim Form As D3350 = StartForm()

        ' Setting Checked runs the form's own handler, so no Handle call is needed.
        Form.CheckStartCAPESR.Checked = True

        ' The box unchecks itself and register 17 reads 0000, so the start bit is not left set.
        Assert.False(Form.CheckStartCAPESR.Checked)
        Assert.Equal("0000", Form.ReadRegister("17"))
    End Sub

    <Fact>
    Public Sub AnotherI2CAddressIsNotAnswered()
        Dim Form As D3350 = StartForm("1A=0003", "25=1000")

        ' Choosing address 14 makes the same read go unanswered.
        Form.ComboBox1.SelectedIndex = Form.ComboBox1.Items.IndexOf("14")
        Handle(Form, "ReadStatButton_Click")

        ' Every field, and a direct register read through that address, shows N/A instead of a
        ' value.
        Assert.Equal("N/A", Form.NumCap.Text)
        Assert.Equal("N/A", Form.VINREAD.Text)
        Assert.Equal("N/A", Form.ReadRegister("0B"))
    End Sub
End Class
