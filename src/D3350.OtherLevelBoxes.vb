' Converts values typed into the form's limit and level text boxes into 16-bit register codes and
' shows each code as four hex digits in the matching write box. Each KeyDown handler acts only on
' Enter, and only once InitDone is set. It parses the text, checks a fixed or resistor-derived
' range, rounds to a whole register count by a scale factor, then rewrites the entry box with the
' value that count really represents. Negative counts become two's complement by adding 65536.
' Paired boxes feed each other so a sense voltage and its derived value stay consistent, and each
' LostFocus handler replays Enter so leaving a box commits it too.
Imports System.Math

Partial Public Class D3350
    Inherits System.Windows.Forms.Form

    'alert limits

#Region "other fields and their text keydown, lost focus"
    ''' <summary>
    ''' Turns a typed VOUTUV level into a register count. The entry is shown back at the resolution
    ''' VINVOUTLSB allows, and the hex code goes to VOUTUVWriteBox; no register write happens here.
    ''' </summary>
    Private Sub VOUTUVBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VOUTUVBox.KeyDown
        ' Only Enter acts, and nothing happens before InitDone is set, so filling boxes during
        ' setup does not trigger conversions.
        If e.KeyCode = Keys.Enter And InitDone = True Then
            Dim vtemp As Single
            If Single.TryParse(VOUTUVBox.Text, vtemp) Then
                If vtemp >= -72.415 And vtemp <= 72.415 Then
                    ' Math.Round with zero digits rounds halves to even, so a count of exactly 2.5
                    ' LSB becomes 2 and 3.5 becomes 4.
                    vtemp = Round(vtemp / VINVOUTLSB, 0)
                    Dim actual As Single
                    ' actual keeps the signed count, so the displayed value is rebuilt from it
                    ' before the two's complement shift below changes vtemp.
                    actual = vtemp
                    If vtemp < 0 Then
                        ' Two's complement for a 16-bit register: a count of -5 becomes 65531,
                        ' which shows as FFFB.
                        vtemp = 65536 + vtemp
                    End If
                    actual = actual * VINVOUTLSB
                    VOUTUVBox.Text = Format(actual, "0.0000")
                    ' Hex drops leading zeros, so the branches pad to four digits: 4096 gives
                    ' 1000, 300 gives 012C, 200 gives 00C8 and 10 gives 000A.
                    If vtemp > 4095 Then
                        VOUTUVWriteBox.Text = Hex(vtemp)
                    ElseIf vtemp > 255 Then
                        VOUTUVWriteBox.Text = "0" & Hex(vtemp)
                    ElseIf vtemp > 15 Then
                        VOUTUVWriteBox.Text = "00" & Hex(vtemp)
                    Else
                        VOUTUVWriteBox.Text = "000" & Hex(vtemp)
                    End If
                Else
                    MessageBox.Show("Please enter a number between -72.415 and 72.415", "Warning", MessageBoxButtons.OK)
                    ' An out-of-range entry is replaced by the stored VOUTUV, so the box never
                    ' keeps a rejected value.
                    VOUTUVBox.Text = Format(VOUTUV, "0.0000")
                End If
                ' The box turns PaleGoldenrod whenever its text differs from the stored VOUTUV
                ' formatted the same way, marking an edited value; it goes white again once they
                ' match.
                If VOUTUVBox.Text <> Format(VOUTUV, "0.0000") Then
                    VOUTUVBox.BackColor = Color.PaleGoldenrod
                Else
                    VOUTUVBox.BackColor = Color.White
                End If
            Else
                ' Text that will not parse is reset to the stored value with no warning shown.
                VOUTUVBox.Text = Format(VOUTUV, "0.0000")
            End If
        End If
    End Sub

    Private Sub VOUTUVBox_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles VOUTUVBox.LostFocus
        ' Losing focus is handled as pressing Enter, so tabbing or clicking away commits the entry
        ' the same way.
        VOUTUVBox_KeyDown(VOUTUVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub
    ''' <summary>
    ''' Same conversion as the VOUTUV handler, applied to VOUTOV with the same ±72.415 range and
    ''' VINVOUTLSB scale.
    ''' </summary>
    Private Sub VOUTOVBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VOUTOVBox.KeyDown
        If e.KeyCode = Keys.Enter And InitDone = True Then
            Dim vtemp As Single
            If Single.TryParse(VOUTOVBox.Text, vtemp) Then
                If vtemp >= -72.415 And vtemp <= 72.415 Then
                    vtemp = Round(vtemp / VINVOUTLSB, 0)
                    Dim actual As Single
                    actual = vtemp
                    If vtemp < 0 Then
                        vtemp = 65536 + vtemp
                    End If
                    actual = actual * VINVOUTLSB
                    VOUTOVBox.Text = Format(actual, "0.0000")
                    If vtemp > 4095 Then
                        VOUTOVWriteBox.Text = Hex(vtemp)
                    ElseIf vtemp > 255 Then
                        VOUTOVWriteBox.Text = "0" & Hex(vtemp)
                    ElseIf vtemp > 15 Then
                        VOUTOVWriteBox.Text = "00" & Hex(vtemp)
                    Else
                        VOUTOVWriteBox.Text = "000" & Hex(vtemp)
                    End If
                Else
                    MessageBox.Show("Please enter a number between -72.415 and 72.415", "Warning", MessageBoxButtons.OK)
                    VOUTOVBox.Text = Format(VOUTOV, "0.0000")
                End If
                If VOUTOVBox.Text <> Format(VOUTOV, "0.0000") Then
                    VOUTOVBox.BackColor = Color.PaleGoldenrod
                Else
                    VOUTOVBox.BackColor = Color.White
                End If
            Else
                VOUTOVBox.Text = Format(VOUTOV, "0.0000")
            End If
        End If
    End Sub

    Private Sub VOUTOVBox_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles VOUTOVBox.LostFocus
        VOUTOVBox_KeyDown(VOUTOVBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub


    ''' <summary>
    ''' Takes the limit as a sense voltage in mV and converts it to a register count via
    ''' IINICHRGMult. It also fills IINOCValBox with that voltage divided by RSNSI.
    ''' </summary>
    Private Sub IINOCBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles IINOCBox.KeyDown

        If e.KeyCode = Keys.Enter And InitDone = True Then
            Dim vtemp As Single
            If Single.TryParse(IINOCBox.Text, vtemp) Then
                If vtemp >= -64.977 And vtemp <= 64.977 Then
                    ' The entry is in mV while IINICHRGMult works in volts, so it is divided by
                    ' 1000 first and the rebuilt value is multiplied back by 1000 below.
                    vtemp = vtemp / 1000 ' in V
                    vtemp = Round(vtemp / IINICHRGMult, 0)
                    Dim actual As Single
                    actual = vtemp
                    If vtemp < 0 Then
                        vtemp = 65536 + vtemp
                    End If
                    actual = actual * IINICHRGMult * 1000 ' in mV
                    IINOCBox.Text = Format(actual, "0.000") ' in mV
                    ' With RSNSI at zero the division is skipped and the paired box falls back to
                    ' the stored IINOC with a warning, but the register code is still produced.
                    If RSNSI > 0 Then
                        actual = actual / RSNSI
                        IINOCValBox.Text = Format(actual, "0.000")
                    Else
                        MessageBox.Show("RSNSI = 0, Please set RSNSI value Greater than 0", "Warning", MessageBoxButtons.OK)
                        IINOCValBox.Text = Format(IINOC, "0.000")
                    End If

                    If vtemp > 4095 Then
                        IINOCWriteBox.Text = Hex(vtemp)
                    ElseIf vtemp > 255 Then
                        IINOCWriteBox.Text = "0" & Hex(vtemp)
                    ElseIf vtemp > 15 Then
                        IINOCWriteBox.Text = "00" & Hex(vtemp)
                    Else
                        IINOCWriteBox.Text = "000" & Hex(vtemp)
                    End If
                Else
                    MessageBox.Show("Please enter a number between -64.977 and 64.977mV", "Warning", MessageBoxButtons.OK)
                    IINOCBox.Text = Format(IINOC, "0.000")
                End If
                ' Both paired boxes share the highlight, since they describe one register.
                If IINOCBox.Text <> Format(IINOC, "0.000") Then
                    IINOCBox.BackColor = Color.PaleGoldenrod
                    IINOCValBox.BackColor = Color.PaleGoldenrod
                Else
                    IINOCBox.BackColor = Color.White
                    IINOCValBox.BackColor = Color.White
                End If
            Else
                IINOCBox.Text = Format(IINOC, "0.000")
            End If
        End If
    End Sub

    Private Sub IINOCBox_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles IINOCBox.LostFocus
        IINOCBox_KeyDown(IINOCBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub
    ''' <summary>
    ''' Works in the other direction from IINOCBox: a value in IINOCValBox is multiplied by RSNSI to
    ''' get the sense voltage, which then sets the register code and both boxes.
    ''' </summary>
    Private Sub IINOCValBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles IINOCValBox.KeyDown
        ' The zero check runs before the key test, so with RSNSI at 0 any key pressed in this box
        ' shows the warning.
        If (RSNSI = 0) Then
            MessageBox.Show("RINSI resistor = 0. Please select Resistor Change button and fix.", "Warning", MessageBoxButtons.OK)
        Else
            Dim regval As Single
            ' IMAX is the largest value whose sense voltage stays within 64.977 mV for the current
            ' RSNSI; for RSNSI = 2 it is 32.4885.
            Dim IMAX As Single = 64.977 / RSNSI
            If e.KeyCode = Keys.Enter And InitDone = True Then
                Dim vtemp As Single
                If Single.TryParse(IINOCValBox.Text, vtemp) Then
                    ' Entries up to IMAX + 5 pass this check and are then clamped to IMAX on the
                    ' next line, while anything below -IMAX is rejected.
                    If Convert.ToSingle(IINOCValBox.Text) >= -IMAX And Convert.ToSingle(IINOCValBox.Text) <= (IMAX + 5) Then
                        If vtemp > IMAX Then vtemp = IMAX
                        vtemp = vtemp * RSNSI / 1000 ' in V
                        regval = Round(vtemp / IINICHRGMult, 0)
                        ' Rebuilding from the rounded count puts the quantized voltage in
                        ' IINOCBox, not the typed one.
                        vtemp = (regval * IINICHRGMult * 1000) ' in mV
                        IINOCBox.Text = Format(vtemp, "0.000")
                        ' The value is recomputed from the already rounded IINOCBox text, so both
                        ' boxes show digits that agree with each other.
                        vtemp = Convert.ToSingle(CDbl(IINOCBox.Text) / RSNSI)
                        IINOCValBox.Text = Format(vtemp, "0.000")

                        ' regval is shifted only after both displays are set, so they use the
                        ' signed count.
                        If regval < 0 Then
                            regval = 65536 + regval
                        End If

                        If regval > 4095 Then
                            IINOCWriteBox.Text = Hex(regval)
                        ElseIf regval > 255 Then
                            IINOCWriteBox.Text = "0" & Hex(regval)
                        ElseIf regval > 15 Then
                            IINOCWriteBox.Text = "00" & Hex(regval)
                        Else
                            IINOCWriteBox.Text = "000" & Hex(regval)
                        End If
                    Else
                        MessageBox.Show("Please enter a number between -" & IMAX & "A and " & IMAX & "A", "Warning", MessageBoxButtons.OK)
                        IINOCBox.Text = Format(IINOC, "0.000")
                        ' Rejected entries restore both boxes from IINOC, the second one as IINOC
                        ' divided by RSNSI.
                        IINOCValBox.Text = Format(IINOC / RSNSI, "0.000")
                    End If
                    If IINOCBox.Text <> Format(IINOC, "0.000") Then
                        IINOCValBox.BackColor = Color.PaleGoldenrod
                        IINOCBox.BackColor = Color.PaleGoldenrod
                    Else
                        IINOCValBox.BackColor = Color.White
                        IINOCBox.BackColor = Color.White
                    End If
                Else
                    IINOCBox.Text = Format(IINOC, "0.000")
                    IINOCValBox.Text = Format(IINOC / RSNSI, "0.000")
                End If
            End If
        End If
    End Sub
    Private Sub IINOCValBox_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles IINOCValBox.LostFocus
        IINOCValBox_KeyDown(IINOCValBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub
    ''' <summary>
    ''' Same mV-to-count conversion as IINOCBox, but scaled by RSNSC into ICHRGUCValBox. Unlike the
    ''' IINOC pair, rejected or unparsable entries reset both boxes to 0.000 rather than to the
    ''' stored ICHRGUC.
    ''' </summary>
    Private Sub ICHRGUCBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ICHRGUCBox.KeyDown
        If e.KeyCode = Keys.Enter And InitDone = True Then
            Dim vtemp As Single
            If Single.TryParse(ICHRGUCBox.Text, vtemp) Then
                If vtemp >= -64.977 And vtemp <= 64.977 Then
                    vtemp = vtemp / 1000 ' in V
                    vtemp = Round(vtemp / IINICHRGMult, 0)
                    Dim actual As Single
                    actual = vtemp
                    If vtemp < 0 Then
                        vtemp = 65536 + vtemp
                    End If
                    actual = actual * IINICHRGMult * 1000 ' in mV
                    ICHRGUCBox.Text = Format(actual, "0.000") ' in mV
                    ' With RSNSC at zero the paired box shows 0.000 and a warning appears, while
                    ' the register code is still computed.
                    If RSNSC > 0 Then
                        actual = actual / RSNSC ' in mA
                        ICHRGUCValBox.Text = Format(actual, "0.000")
                    Else
                        MessageBox.Show("RINSC resistor = 0. Please select Resistor Change button and fix.", "Warning", MessageBoxButtons.OK)
                        ICHRGUCValBox.Text = "0.000"
                    End If
                    If vtemp > 4095 Then
                        ICHRGUCWriteBox.Text = Hex(vtemp)
                    ElseIf vtemp > 255 Then
                        ICHRGUCWriteBox.Text = "0" & Hex(vtemp)
                    ElseIf vtemp > 15 Then
                        ICHRGUCWriteBox.Text = "00" & Hex(vtemp)
                    Else
                        ICHRGUCWriteBox.Text = "000" & Hex(vtemp)
                    End If
                Else
                    MessageBox.Show("Please enter a number between -64.977 and 64.977mV", "Warning", MessageBoxButtons.OK)
                    ICHRGUCBox.Text = "0.000"
                    ICHRGUCValBox.Text = "0.000"
                End If
                ' Because resets go to 0.000, the highlight appears after a reset whenever the
                ' stored ICHRGUC is not zero.
                If ICHRGUCBox.Text <> Format(ICHRGUC, "0.000") Then
                    ICHRGUCBox.BackColor = Color.PaleGoldenrod
                    ICHRGUCValBox.BackColor = Color.PaleGoldenrod
                Else
                    ICHRGUCBox.BackColor = Color.White
                    ICHRGUCValBox.BackColor = Color.White
                End If
            Else
                ICHRGUCBox.Text = "0.000"
                ICHRGUCValBox.Text = "0.000"
            End If
        End If
    End Sub
    Private Sub ICHRGUCBox_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles ICHRGUCBox.LostFocus
        ICHRGUCBox_KeyDown(ICHRGUCBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Reverse path for the ICHRGUC pair: the value is multiplied by RSNSC to a sense voltage in
    ''' volts, rounded to a count and used to rewrite both boxes.
    ''' </summary>
    Private Sub ICHRGUCValBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ICHRGUCValBox.KeyDown
        If (RSNSC = 0) Then

            MessageBox.Show("RSNC = 0. Please select Change Resistor Value Button and fix", "Warning", MessageBoxButtons.OK)
        Else
            ' The bound here is 63.994 over RSNSC, and values outside ±IMAX are rejected outright
            ' with no clamp.
            Dim IMAX As Single = 63.994 / RSNSC
            If e.KeyCode = Keys.Enter And InitDone = True Then
                Dim vtemp As Single
                If Single.TryParse(ICHRGUCValBox.Text, vtemp) Then
                    If vtemp >= -IMAX And vtemp <= IMAX Then
                        vtemp = vtemp * RSNSC / 1000 ' in V
                        vtemp = Round(vtemp / IINICHRGMult, 0)
                        Dim actual As Single
                        actual = vtemp
                        If vtemp < 0 Then
                            vtemp = 65536 + vtemp
                        End If
                        actual = actual * IINICHRGMult * 1000 ' in mV
                        ICHRGUCBox.Text = Format(actual, "0.000")
                        actual = actual / RSNSC
                        ICHRGUCValBox.Text = Format(actual, "0.000")
                        If vtemp > 4095 Then
                            ICHRGUCWriteBox.Text = Hex(vtemp)
                        ElseIf vtemp > 255 Then
                            ICHRGUCWriteBox.Text = "0" & Hex(vtemp)
                        ElseIf vtemp > 15 Then
                            ICHRGUCWriteBox.Text = "00" & Hex(vtemp)
                        Else
                            ICHRGUCWriteBox.Text = "000" & Hex(vtemp)
                        End If
                    Else
                        MessageBox.Show("Please enter a number between -" & IMAX & "A and " & IMAX & "A", "Warning", MessageBoxButtons.OK)
                        ICHRGUCBox.Text = "0.000"
                        ICHRGUCValBox.Text = "0.000"
                    End If
                    If ICHRGUCBox.Text <> Format(ICHRGUC, "0.000") Then
                        ICHRGUCValBox.BackColor = Color.PaleGoldenrod
                        ICHRGUCBox.BackColor = Color.PaleGoldenrod
                    Else
                        ICHRGUCValBox.BackColor = Color.White
                        ICHRGUCBox.BackColor = Color.White
                    End If
                Else
                    ICHRGUCBox.Text = "0.000"
                    ICHRGUCValBox.Text = "0.000"
                End If
            End If
        End If
    End Sub
    Private Sub ICHRGUCValBox_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles ICHRGUCValBox.LostFocus
        ICHRGUCValBox_KeyDown(ICHRGUCValBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub


    ''' <summary>
    ''' Unlike the other handlers, this one writes the register immediately and reads it back. It
    ''' also updates the VSHUNT field and applies no highlight.
    ''' </summary>
    Private Sub VSHUNTBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles VSHUNTBox.KeyDown
        If e.KeyCode = Keys.Enter And InitDone = True Then
            Dim vtemp As Single
            If Single.TryParse(VSHUNTBox.Text, vtemp) Then
                ' The accepted range is ±6.0127, but anything above 3.6076 is clamped on the next
                ' lines, so 5 becomes 3.6076 while negative entries pass through unchanged.
                If vtemp >= -6.0127 And vtemp <= 6.0127 Then
                    WriteBusy = False
                    If vtemp > 3.6076 Then
                        vtemp = 3.6076
                    End If
                    vtemp = Round(vtemp / VCAPxLSB, 0)
                    Dim actual As Single = vtemp

                    If vtemp < 0 Then
                        vtemp = 65536 + vtemp
                    End If
                    actual = actual * VCAPxLSB
                    ' VSHUNT holds the quantized value, not the typed one.
                    VSHUNT = actual
                    VSHUNTBox.Text = Format(actual, "0.0000")

                    If vtemp > 4095 Then
                        VSHUNTWriteBox.Text = Hex(vtemp)
                    ElseIf vtemp > 255 Then
                        VSHUNTWriteBox.Text = "0" & Hex(vtemp)
                    ElseIf vtemp > 15 Then
                        VSHUNTWriteBox.Text = "00" & Hex(vtemp)
                    Else
                        VSHUNTWriteBox.Text = "000" & Hex(vtemp)
                    End If

                    ' The padded hex text built above is what gets written, so the four-digit
                    ' formatting must be done before this call.
                    WriteRegister(vshunt_lvl, VSHUNTWriteBox.Text)

                    ' Reading back after the write lets VSHUNTReadBox show what the register now
                    ' holds.
                    VSHUNTReadBox.Text = ReadRegister(vshunt_lvl)

                    WriteBusy = False
                Else
                    MessageBox.Show("Please enter a number between 0 and 3.6076 or 0 to disable", "Warning", MessageBoxButtons.OK)
                    ' Rejected or unparsable entries are reset to 2.7057 and nothing is written.
                    VSHUNTBox.Text = Format(2.7057, "0.0000")
                End If
            Else
                VSHUNTBox.Text = Format(2.7057, "0.0000")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Leaving the box commits the entry as if Enter were pressed.
    ''' </summary>
    Private Sub DTempColdBox_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles DTempColdbox.LostFocus
        DTempColdbox_Keydown(DTempColdbox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub
    ''' <summary>
    ''' Converts a die temperature limit to a register count, adding DieTempOffset before dividing
    ''' by DieTempLSB.
    ''' </summary>
    Private Sub DTempColdbox_Keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DTempColdbox.KeyDown
        If e.KeyCode = Keys.Enter And InitDone = True Then
            Dim vtemp As Single
            If Single.TryParse(DTempColdbox.Text, vtemp) Then
                If vtemp >= -1169 And vtemp <= 666.1 Then
                    'check resolution, vtemp is the input
                    vtemp = vtemp + DieTempOffset
                    ' The count is round((T + DieTempOffset) / DieTempLSB), and the display below
                    ' reverses it as count times DieTempLSB minus the offset.
                    vtemp = Round(vtemp / DieTempLSB, 0)
                    'vtemp contains correct register bits
                    'calc and display actual
                    Dim actual As Single
                    actual = vtemp
                    If vtemp < 0 Then
                        vtemp = 65536 + vtemp
                    End If
                    ' Uses the signed count taken before the 65536 shift, so temperatures below
                    ' minus DieTempOffset still display as negative.
                    actual = (actual * DieTempLSB) - DieTempOffset
                    DTempColdbox.Text = Format(actual, "0.0")

                    If vtemp > 4095 Then
                        DTempColdWriteBox.Text = Hex(vtemp)
                    ElseIf vtemp > 255 Then
                        DTempColdWriteBox.Text = "0" & Hex(vtemp)
                    ElseIf vtemp > 15 Then
                        DTempColdWriteBox.Text = "00" & Hex(vtemp)
                    Else
                        DTempColdWriteBox.Text = "000" & Hex(vtemp)
                    End If
                Else
                    MessageBox.Show("Please enter a number between -1169C and 666.1C", "Warning", MessageBoxButtons.OK)
                    ' Rejected or unparsable entries reset to -251.4, not the stored DTempCold, so
                    ' the highlight then depends on whether DTempCold equals -251.4.
                    DTempColdbox.Text = Format(-251.4, "0.0")
                End If
                If DTempColdbox.Text <> Format(DTempCold, "0.0") Then
                    DTempColdbox.BackColor = Color.PaleGoldenrod
                Else
                    DTempColdbox.BackColor = Color.White
                End If
            Else
                DTempColdbox.Text = Format(-251.4, "0.0")
            End If
        End If
    End Sub

    Private Sub DTempHotBox_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles DTempHotBox.LostFocus
        DTempHotbox_KeyDown(DTempHotBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub
    ''' <summary>
    ''' Same conversion as the cold limit, applied to the hot limit, with the same -1169 to 666.1
    ''' check and -251.4 reset value.
    ''' </summary>
    Private Sub DTempHotbox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DTempHotBox.KeyDown
        If e.KeyCode = Keys.Enter And InitDone = True Then
            Dim vtemp As Single
            If Single.TryParse(DTempHotBox.Text, vtemp) Then
                If vtemp >= -1169 And vtemp <= 666.1 Then
                    'check resolution, vtemp is the input
                    vtemp = vtemp + DieTempOffset
                    vtemp = Round(vtemp / DieTempLSB, 0)
                    'vtemp contains correct register bits
                    'calc and display actual
                    Dim actual As Single = vtemp
                    If vtemp < 0 Then
                        vtemp = 65536 + vtemp
                    End If
                    actual = (actual * DieTempLSB) - DieTempOffset
                    DTempHotBox.Text = Format(actual, "0.0")

                    If vtemp > 4095 Then
                        DTempHotWriteBox.Text = Hex(vtemp)
                    ElseIf vtemp > 255 Then
                        DTempHotWriteBox.Text = "0" & Hex(vtemp)
                    ElseIf vtemp > 15 Then
                        DTempHotWriteBox.Text = "00" & Hex(vtemp)
                    Else
                        DTempHotWriteBox.Text = "000" & Hex(vtemp)
                    End If
                Else
                    MessageBox.Show("Please enter a number between -251.4C and 666.1C", "Warning", MessageBoxButtons.OK)
                    DTempHotBox.Text = Format(-251.4, "0.0")
                End If
                If DTempHotBox.Text <> Format(DTempHot, "0.0") Then
                    DTempHotBox.BackColor = Color.PaleGoldenrod
                Else
                    DTempHotBox.BackColor = Color.White
                End If
            Else
                DTempHotBox.Text = Format(-251.4, "0.0")
            End If
        End If
    End Sub

    Private Sub ESRHIBox_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles ESRHIBox.LostFocus
        ESRHIBox_KeyDown(ESRHIBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub
    ''' <summary>
    ''' Converts an ESR limit in mOhms to a count equal to the value times ESRDivider times
    ''' rdivider, divided by RSNSC. The scaling is set up before the key test.
    ''' </summary>
    Private Sub ESRHIBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ESRHIBox.KeyDown
        Dim vtemp As Single
        Dim IMAX As Double
        Dim ResA As Single
        Dim rdivider As Double

        ' rdivider is RloCAP1/(RloCAP1 + RupCAP1); an RloCAP1 of -1 or 0 turns it off by using 1.
        ' Equal resistors give 0.5, which doubles IMAX.
        If RloCAP1 <> -1 And RloCAP1 <> 0 Then
            rdivider = RloCAP1 / (RloCAP1 + RupCAP1)
        Else
            rdivider = 1
        End If

        If RSNSC = 0 Then
            MessageBox.Show("RSNSC resistor must be greater than 0", "Warning", MessageBoxButtons.OK)
        Else
            ' IMAX is the value whose count reaches 65535, the top of the 16-bit register, rounded
            ' to three decimals for the message.
            IMAX = 65535 * RSNSC / ESRDivider
            IMAX = IMAX / rdivider
            IMAX = Math.Round(IMAX, 3)

            If e.KeyCode = Keys.Enter And InitDone = True Then
                If Single.TryParse(ESRHIBox.Text, vtemp) Then
                    ' The range starts at 0, so negative values are rejected and no two's
                    ' complement step is needed here.
                    If vtemp >= 0 And vtemp <= IMAX Then
                        vtemp = vtemp * ESRDivider * rdivider
                        vtemp = Round(vtemp / RSNSC, 0)
                        ResA = vtemp
                        ' ResA undoes the scaling from the rounded count, showing the nearest
                        ' value the register can represent.
                        ResA = (ResA * RSNSC / ESRDivider)
                        ResA = (ResA / rdivider)
                        ESRHIBox.Text = Format(ResA, "0.000")
                        If vtemp > 4095 Then
                            ESRHIWriteBox.Text = Hex(vtemp)
                        ElseIf vtemp > 255 Then
                            ESRHIWriteBox.Text = "0" & Hex(vtemp)
                        ElseIf vtemp > 15 Then
                            ESRHIWriteBox.Text = "00" & Hex(vtemp)
                        Else
                            ESRHIWriteBox.Text = "000" & Hex(vtemp)
                        End If
                    Else
                        MessageBox.Show("Please enter a number between 0mOhms and " & IMAX & "mOhms", "Warning", MessageBoxButtons.OK)
                        ' Rejected or unparsable entries reset to 0.000 rather than to the stored
                        ' ESRHi.
                        ESRHIBox.Text = Format(0, "0.000")
                    End If
                    If ESRHIBox.Text <> Format(ESRHi, "0.000") Then
                        ESRHIBox.BackColor = Color.PaleGoldenrod
                    Else
                        ESRHIBox.BackColor = Color.White
                    End If
                Else
                    ESRHIBox.Text = Format(0, "0.000")
                End If
            End If
        End If
    End Sub
    Private Sub CAPLOBox_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles CAPLOBox.LostFocus
        ' Leaving CAPLOBox is handled as pressing Enter in it, so its KeyDown handler does the
        ' conversion.
        CAPLOBox_KeyDown(CAPLOBox, New System.Windows.Forms.KeyEventArgs(Keys.Enter))
    End Sub
#End Region
End Class
