Imports System.Drawing
Imports Xunit

''' <summary>One test a job: the user sets the editable boxes and reads the result boxes.</summary>
Public Class JobTests
    Inherits FormTest

    <Fact>
    Public Sub McpxtWordModeGivesWords()
        ' Each test gets a new form, and these assignments work without a menu click, so Word mode
        ' is the starting state, with the point and channel boxes editable.
        With Form
            .txtInputMcpxt.Text = "44" : .txtChannelInputMcpxt.Text = "3"
            ' Setting Text alone updates the result boxes, with no focus change needed. The hex
            ' box is the decimal word padded to four digits: 300 is 12C, shown as "012C".
            Assert.Equal("300 012C", Texts(.txtDecWordInputMcpxt, .txtHexWordInputMcpxt))
            .txtOutputMcpxt.Text = "60" : .txtChannelOutputMcpxt.Text = "2"
            Assert.Equal("700 02BC", Texts(.txtDecWordOutputMcpxt, .txtHexWordOutputMcpxt))
            ' Only the virtual number is set, and the bit box reads back 0 as part of the result.
            .txtVirtualMcpxt.Text = "17"
            Assert.Equal("1154 0482 0", Texts(.txtDecWordVirtualMcpxt, .txtHexWordVirtualMcpxt, .txtBitVirtualMcpxt))
            .txtRegisterMcpxt.Text = "2"
            Assert.Equal("2050 0802", Texts(.txtDecWordRegisterMcpxt, .txtHexWordRegisterMcpxt))
            .txtCounterMcpxt.Text = "3"
            Assert.Equal("3075 0C03", Texts(.txtDecWordCounterMcpxt, .txtHexWordCounterMcpxt))
            ' Pasted text skips the key filter: its leading digits count, and leaving drops the rest.
            .txtInputMcpxt.Text = "45x" : Raise(.txtInputMcpxt, "OnLostFocus")
            ' Channel 3 is still set, so raising the point from 44 to 45 raises the word from 300
            ' to 301.
            Assert.Equal("45 301", Texts(.txtInputMcpxt, .txtDecWordInputMcpxt))
            .txtOutputMcpxt.Text = "61x" : Raise(.txtOutputMcpxt, "OnLostFocus")
            ' Likewise on channel 2, point 61 gives 701, one above the 700 of point 60.
            Assert.Equal("61 701", Texts(.txtOutputMcpxt, .txtDecWordOutputMcpxt))
        End With
    End Sub

    <Fact>
    Public Sub McpxtSourceModeGivesPoints()
        With Form
            ' After this click smnuFinderWord is unchecked, so the word boxes become the editable
            ' side.
            .smnuFinderSource.PerformClick()
            .txtDecWordInputMcpxt.Text = "300"
            ' These pairs invert the Word-mode results: word 300 maps back to point 44 on channel
            ' 3.
            Assert.Equal("44 3", Texts(.txtInputMcpxt, .txtChannelInputMcpxt))
            ' Only the hex box is set. "02BC" is 700, which maps back to point 60 on channel 2.
            .txtHexWordOutputMcpxt.Text = "02BC"
            Assert.Equal("60 2", Texts(.txtOutputMcpxt, .txtChannelOutputMcpxt))
            ' Word 1154 at bit 0 held virtual 17, so bit 1 of the same word gives 18.
            .txtDecWordVirtualMcpxt.Text = "1154" : .txtBitVirtualMcpxt.Text = "1"
            Assert.Equal("18", .txtVirtualMcpxt.Text)
            ' The bit is set before the hex word so that the update reads bit 12. Hex 0483 is
            ' 1155, one word after 1154, so 17 + 16 + 12 gives 45, with sixteen virtuals per word.
            .txtBitVirtualMcpxt.Text = "12" : .txtHexWordVirtualMcpxt.Text = "0483"
            Assert.Equal("45", .txtVirtualMcpxt.Text)
            ' Register and counter invert the Word-mode results: 2050 gives 2 and 3075 gives 3.
            .txtDecWordRegisterMcpxt.Text = "2050"
            Assert.Equal("2", .txtRegisterMcpxt.Text)
            .txtDecWordCounterMcpxt.Text = "3075"
            Assert.Equal("3", .txtCounterMcpxt.Text)
        End With
    End Sub

    <Fact>
    Public Sub McpplusWordModeGivesWords()
        With Form
            .txtInputMcpplus.Text = "5"
            ' Point 5 gives word 6, padded in hex to "0006".
            Assert.Equal("6 0006", Texts(.txtDecWordInputMcpplus, .txtHexWordInputMcpplus))
            .txtAnalogInputMcpplus.Text = "2" : .txtChannelAnalogInputMcpplus.Text = "3"
            ' 6165 is hex 1815, which already has four digits, so no padding shows.
            Assert.Equal("6165 1815", Texts(.txtDecWordAnalogInputMcpplus, .txtHexWordAnalogInputMcpplus))
            .txtCounterInputMcpplus.Text = "2" : .txtChannelCounterInputMcpplus.Text = "3"
            Assert.Equal("5141 1415", Texts(.txtDecWordCounterInputMcpplus, .txtHexWordCounterInputMcpplus))
            .txtOutputMcpplus.Text = "127"
            Assert.Equal("256 0100", Texts(.txtDecWordOutputMcpplus, .txtHexWordOutputMcpplus))
            .txtVirtualMcpplus.Text = "9"
            Assert.Equal("515 0203 0", Texts(.txtDecWordVirtualMcpplus, .txtHexWordVirtualMcpplus, .txtBitVirtualMcpplus))
            ' Val reads "10x" as 10 at once, with no LostFocus needed. Virtual 10 lands on bit 1
            ' of word 515, the same word as virtual 9.
            .txtVirtualMcpplus.Text = "10x"
            Assert.Equal("515 1", Texts(.txtDecWordVirtualMcpplus, .txtBitVirtualMcpplus))
            ' With the check box set, 511 is not kept: the box reads back 510, which maps to word
            ' 1791, hex 06FF.
            .chkCounterMcpplus.Checked = True : .txtCounterMcpplus.Text = "511"
            Assert.Equal("510 1791 06FF", Texts(.txtCounterMcpplus, .txtDecWordCounterMcpplus, .txtHexWordCounterMcpplus))
        End With
    End Sub

    <Fact>
    Public Sub McpplusSourceModeGivesPoints()
        With Form
            .smnuFinderSource.PerformClick()
            .txtDecWordInputMcpplus.Text = "6"
            Assert.Equal("5", .txtInputMcpplus.Text)
            .txtDecWordAnalogInputMcpplus.Text = "6165"
            Assert.Equal("2 3", Texts(.txtAnalogInputMcpplus, .txtChannelAnalogInputMcpplus))
            ' Setting the hex box alone is enough. "1415" is 5141, which maps back to 2 on channel
            ' 3.
            .txtHexWordCounterInputMcpplus.Text = "1415"
            Assert.Equal("2 3", Texts(.txtCounterInputMcpplus, .txtChannelCounterInputMcpplus))
            .txtDecWordOutputMcpplus.Text = "256"
            Assert.Equal("127", .txtOutputMcpplus.Text)
            .txtDecWordVirtualMcpplus.Text = "515" : .txtBitVirtualMcpplus.Text = "2"
            ' Virtual 9 sits at bit 0 of word 515 and 10 at bit 1, so bit 2 gives 11.
            Assert.Equal("11", .txtVirtualMcpplus.Text)
            .txtDecWordCounterMcpplus.Text = "1791"
            ' The check box is not set here, yet word 1791 still maps back to 510.
            Assert.Equal("510", .txtCounterMcpplus.Text)
        End With
    End Sub

    <Fact>
    Public Sub DfcpGivesWordsAndPoints()
        With Form
            .txtInputDfcp.Text = "7"
            Assert.Equal("7 0007", Texts(.txtDecWordInputDfcp, .txtHexWordInputDfcp))
            .txtOutputDfcp.Text = "8"
            Assert.Equal("520 0208", Texts(.txtDecWordOutputDfcp, .txtHexWordOutputDfcp))
            ' Virtual 17 gives the same word and bit as in the Mcpxt table.
            .txtVirtualDfcp.Text = "17"
            Assert.Equal("1154 0482 0", Texts(.txtDecWordVirtualDfcp, .txtHexWordVirtualDfcp, .txtBitVirtualDfcp))
            .txtRegisterDfcp.Text = "2"
            Assert.Equal("2050 0802", Texts(.txtDecWordRegisterDfcp, .txtHexWordRegisterDfcp))
            .txtCounterDfcp.Text = "3"
            Assert.Equal("3075 0C03", Texts(.txtDecWordCounterDfcp, .txtHexWordCounterDfcp))

            .smnuFinderSource.PerformClick()
            .txtDecWordInputDfcp.Text = "9"
            Assert.Equal("9", .txtInputDfcp.Text)
            .txtHexWordOutputDfcp.Text = "0210"
            ' Hex 0210 is 528, eight words past the 520 of output 8, so the point is 16.
            Assert.Equal("16", .txtOutputDfcp.Text)
            .txtDecWordVirtualDfcp.Text = "1155" : .txtBitVirtualDfcp.Text = "3"
            ' 17 sits at bit 0 of word 1154, so one word later plus bit 3 gives 17 + 16 + 3 = 36.
            Assert.Equal("36", .txtVirtualDfcp.Text)
            .txtBitVirtualDfcp.Text = "12" : .txtHexWordVirtualDfcp.Text = "0484"
            ' Hex 0484 is 1156, two words past 1154, so 17 + 32 + 12 gives 61.
            Assert.Equal("61", .txtVirtualDfcp.Text)
            .txtDecWordRegisterDfcp.Text = "2060"
            ' Word 2060 is ten past the 2050 of register 2, giving 12.
            Assert.Equal("12", .txtRegisterDfcp.Text)
            .txtHexWordCounterDfcp.Text = "0C08"
            ' Hex 0C08 is 3080, five past the 3075 of counter 3, giving 8.
            Assert.Equal("8", .txtCounterDfcp.Text)
        End With
    End Sub

    <Fact>
    Public Sub DftsGivesWordsAndPoints()
        With Form
            .txtInputDfts.Text = "255"
            ' Input words here are one above the point: 255 gives 256, hex 0100.
            Assert.Equal("256 0100", Texts(.txtDecWordInputDfts, .txtHexWordInputDfts))
            .txtOutputDfts.Text = "255"
            ' Output words are 257 above the point: 255 gives 512, hex 0200.
            Assert.Equal("512 0200", Texts(.txtDecWordOutputDfts, .txtHexWordOutputDfts))

            .smnuFinderSource.PerformClick()
            .txtDecWordInputDfts.Text = "2"
            Assert.Equal("1", .txtInputDfts.Text)
            .txtHexWordOutputDfts.Text = "0102"
            ' Hex 0102 is 258, and with the 257 offset that gives point 1.
            Assert.Equal("1", .txtOutputDfts.Text)
        End With
    End Sub

    <Fact>
    Public Sub Dfck2FillsGridsInDecAndHex()
        ' The tab is selected and clicked before any box is set, as a user would do.
        ClickTab(Form.tpgDfcpDfck2)
        With Form
            .txtIdDfck2.Text = "2" : .txtZoneDfck2.Text = "3"
            ' Cells takes column and row pairs, so this reads column 0 of row 0.
            Assert.Equal("34176", Cells(.dgvAscii, 0, 0))
            Assert.Equal("34192 34193", Cells(.dgvTimeSlot, 0, 0, 1, 0))
            Assert.Equal("34234 35327", Texts(.txtModeDfck2, .txtResetDfck2))

            ' The hex option shows the same addresses in hex: 34176 is 8580 and 35327 is 89FF.
            .optHexDfck2.Checked = True
            Assert.Equal("8580", Cells(.dgvAscii, 0, 0))
            Assert.Equal("8590 8591", Cells(.dgvTimeSlot, 0, 0, 1, 0))
            Assert.Equal("85BA 89FF", Texts(.txtModeDfck2, .txtResetDfck2))
            ' In hex view the result cells and boxes turn cyan, the colour the form uses for hex
            ' results.
            Assert.Equal(Color.Cyan, .dgvAscii.Item(0, 0).Style.BackColor)
            Assert.Equal(Color.Cyan, .txtModeDfck2.BackColor)
        End With
    End Sub

    <Fact>
    Public Sub DfclFillsGridsInDecAndHex()
        ClickTab(Form.tpgDfcpDfcl)
        With Form
            .txtIdDfcl.Text = "2" : .txtZoneDfcl.Text = "3" : .txtPointDfcl.Text = "4"
            ' Row 1 of column 0 is 512 above row 0 (44668 against 44156), and column 4 of row 0 is
            ' 128 above column 0 (44284).
            Assert.Equal("44156 44668 44284", Cells(.dgvSetPoint, 0, 0, 0, 1, 4, 0))
            ' Column 1 is one above column 0, and row 1 is again 512 above row 0.
            Assert.Equal("44294 44295 44806", Cells(.dgvOperation, 0, 0, 0, 1, 1, 0))
            Assert.Equal("44400", Cells(.dgvDescription, 0, 0))
            Assert.Equal("44286 44287", Texts(.txtSeasonDfcl, .txtResetDfcl))

            .optHexDfcl.Checked = True
            Assert.Equal("AC7C AE7C ACFC", Cells(.dgvSetPoint, 0, 0, 0, 1, 4, 0))
            Assert.Equal("AD06 AD07 AF06", Cells(.dgvOperation, 0, 0, 0, 1, 1, 0))
            Assert.Equal("AD70", Cells(.dgvDescription, 0, 0))
            ' Season and reset are consecutive: 44286 and 44287 are ACFE and ACFF.
            Assert.Equal("ACFE ACFF", Texts(.txtSeasonDfcl, .txtResetDfcl))
            Assert.Equal(Color.Cyan, .dgvSetPoint.Item(0, 0).Style.BackColor)
        End With
    End Sub

    <Fact>
    Public Sub FinderMenuSwapsEditableSideAndRecomputes()
        With Form
            ' Word boxes set while in Word mode are read once Source is chosen.
            .txtDecWordInputMcpxt.Text = "300"
            ' ReadOnly blocks only typing, so code can still set these result boxes while in Word
            ' mode.
            .txtDecWordOutputMcpplus.Text = "131"
            .txtDecWordInputDfcp.Text = "9"
            .txtDecWordInputDfts.Text = "10"
            ' The assertions below rely on the switch itself recomputing every family, the way
            ' SetMcpplusTables re-reads each group from its new source.
            .smnuFinderSource.PerformClick()
            Assert.False(.smnuFinderWord.Checked)
            Assert.True(.smnuFinderSource.Checked)
            Assert.True(.txtInputMcpxt.ReadOnly)
            Assert.Equal(Color.Yellow, .txtInputMcpxt.BackColor)
            ' In Source mode the hex word box changes from a cyan result into a white editable
            ' box.
            Assert.False(.txtHexWordInputMcpxt.ReadOnly)
            Assert.Equal(Color.White, .txtHexWordInputMcpxt.BackColor)
            ' Word 300 gives Mcpxt 44 on channel 3, Mcpplus output 131 gives 2, Dfcp 9 gives 9,
            ' and Dfts input 10 gives 9 under its one-word offset.
            Assert.Equal("44 3 2 9 9", Texts(.txtInputMcpxt, .txtChannelInputMcpxt, .txtOutputMcpplus, .txtInputDfcp, .txtInputDfts))

            ' Point boxes set while in Source mode are read once Word is chosen.
            .txtInputMcpxt.Text = "5"
            .txtInputMcpplus.Text = "7"
            .txtInputDfcp.Text = "11"
            .txtInputDfts.Text = "20"
            .smnuFinderWord.PerformClick()
            Assert.True(.smnuFinderWord.Checked)
            Assert.False(.smnuFinderSource.Checked)
            Assert.False(.txtInputMcpxt.ReadOnly)
            Assert.Equal(Color.White, .txtInputMcpxt.BackColor)
            Assert.True(.txtHexWordInputMcpxt.ReadOnly)
            Assert.Equal(Color.Cyan, .txtHexWordInputMcpxt.BackColor)
            ' Channel 3 is still set from Source mode, so point 5, which is 39 below 44, drops the
            ' word from 300 to 261. Mcpplus 7 gives 8 and Dfts 20 gives 21.
            Assert.Equal("261 8 11 21", Texts(.txtDecWordInputMcpxt, .txtDecWordInputMcpplus, .txtDecWordInputDfcp, .txtDecWordInputDfts))
        End With
    End Sub

    <Fact>
    Public Sub FinderExitClosesWindow()
        ' Exit disposes the window. The Dispose of FormTest then clears the default instance, as
        ' it does after every test.
        Form.smnuFinderExit.PerformClick()
        Assert.True(Form.IsDisposed)
    End Sub
End Class
