Imports System.Windows.Forms
Imports Xunit

''' <summary>The rules the jobs rest on: range clamps, word gaps, LostFocus floors and key
''' filters, and the two slips that once showed wrong words.</summary>
Public Class RuleTests
    Inherits FormTest

    ''' <summary>
    ''' Typing past either end of a box's range is pulled back at once: 200 becomes 127 and its word
    ''' follows to 127. An emptied box refills with its floor, 1 for a point, while the register box
    ''' refills with 0, whose word is 2048.
    ''' </summary>
    <Fact>
    Public Sub PointBoxesAreClampedAndRefilled()
        With Form
            .txtInputMcpxt.Text = "200"
            Assert.Equal("127 127", Texts(.txtInputMcpxt, .txtDecWordInputMcpxt))
            .txtInputMcpxt.Text = ""
            Assert.Equal("1 1", Texts(.txtInputMcpxt, .txtDecWordInputMcpxt))
            .txtRegisterMcpxt.Text = ""
            Assert.Equal("0 2048", Texts(.txtRegisterMcpxt, .txtDecWordRegisterMcpxt))
        End With
    End Sub

    <Fact>
    Public Sub CounterBitBoxClickHoldsCounterTo510()
        With Form
            ' Counter 511 gives word 1792. Clicking the bit box checks it and drops the counter to
            ' 510, and the word falls by the same one to 1791.
            .txtCounterMcpplus.Text = "511"
            Assert.Equal("1792", .txtDecWordCounterMcpplus.Text)
            Raise(.chkCounterMcpplus, "OnClick")
            Assert.True(.chkCounterMcpplus.Checked)
            Assert.Equal("510 1791", Texts(.txtCounterMcpplus, .txtDecWordCounterMcpplus))
        End With
    End Sub

    <Fact>
    Public Sub SourceWordsSkipChannelGapsAndStopAtTheTop()
        With Form
            .smnuFinderSource.PerformClick()
            ' In source mode, word 128 is not used, so it moves up to 129, which is point 1 on
            ' channel 2. Word 600 is past the top, so it stops at 511, which is point 127 on
            ' channel 4.
            .txtDecWordInputMcpxt.Text = "128"
            Assert.Equal("129 1 2", Texts(.txtDecWordInputMcpxt, .txtInputMcpxt, .txtChannelInputMcpxt))
            .txtDecWordInputMcpxt.Text = "600"
            Assert.Equal("511 127 4", Texts(.txtDecWordInputMcpxt, .txtInputMcpxt, .txtChannelInputMcpxt))
            ' The hex box keeps the same gap rule: 0280 moves to 0281, which is point 1 on channel
            ' 2.
            .txtHexWordOutputMcpxt.Text = "0280"
            Assert.Equal("0281 1 2", Texts(.txtHexWordOutputMcpxt, .txtOutputMcpxt, .txtChannelOutputMcpxt))
        End With
    End Sub

    <Fact>
    Public Sub LeavingABoxAppliesItsFloor()
        With Form
            ' Leaving the box drops the leading zeros, so 0045 reads 45.
            .txtInputMcpxt.Text = "0045"
            Raise(.txtInputMcpxt, "OnLostFocus")
            Assert.Equal("45", .txtInputMcpxt.Text)

            .smnuFinderSource.PerformClick()
            ' Word 5 is below the output floor, so leaving the box raises it to 513 (hex 0201),
            ' which is point 1 on channel 1.
            .txtDecWordOutputMcpxt.Text = "5"
            Raise(.txtDecWordOutputMcpxt, "OnLostFocus")
            Assert.Equal("513 0201 1 1", Texts(.txtDecWordOutputMcpxt, .txtHexWordOutputMcpxt, .txtOutputMcpxt, .txtChannelOutputMcpxt))
            .txtHexWordInputMcpxt.Text = "0"
            Raise(.txtHexWordInputMcpxt, "OnLostFocus")
            Assert.Equal("0001 1 1", Texts(.txtHexWordInputMcpxt, .txtDecWordInputMcpxt, .txtInputMcpxt))
            ' 6200 is not used, so leaving the box moves it to 6201, whose hex is 1839; that is
            ' point 7 on channel 1.
            .txtDecWordAnalogInputMcpplus.Text = "6200"
            Raise(.txtDecWordAnalogInputMcpplus, "OnLostFocus")
            Assert.Equal("6201 1839 7 1", Texts(.txtDecWordAnalogInputMcpplus, .txtHexWordAnalogInputMcpplus, .txtAnalogInputMcpplus, .txtChannelAnalogInputMcpplus))
        End With
    End Sub

    <Fact>
    Public Sub PastedDigitsWithTrailingLettersAreReadInEveryBoxAndStep()
        ' Pasting skips the key filters. Each box the user can edit, in either mode, takes "7x"
        ' and is left; then every tab, the 8/16 Bit box, Hex and the same mode again are clicked.
        Dim boxes As New List(Of TextBox), pending As New Stack(Of Control)({Form})
        ' The stack walks the whole control tree, so boxes nested inside tab pages are gathered
        ' too.
        While pending.Count > 0
            For Each child As Control In pending.Pop().Controls
                pending.Push(child)
                If TypeOf child Is TextBox Then boxes.Add(DirectCast(child, TextBox))
            Next
        End While
        For Each mode In {Form.smnuFinderWord, Form.smnuFinderSource}
            mode.PerformClick()
            ' Read-only boxes are left out, since the user cannot type into them.
            For Each box In boxes.Where(Function(b) Not b.ReadOnly).ToList()
                box.Text = "7x"
                Raise(box, "OnLostFocus")
            Next
            For Each page As TabPage In Form.tabDevice.TabPages
                ClickTab(page)
            Next
            Raise(Form.chkCounterMcpplus, "OnClick")
            Form.optHexDfck2.Checked = True
            Form.optHexDfcl.Checked = True
            ' Clicking the mode that is already on runs its refresh again over every box filled
            ' with "7x".
            mode.PerformClick()
        Next
        ' After every step, "7x" is still read as 7, so the input point, its word and its channel
        ' all stay valid.
        Assert.Equal("7 7 1", Texts(Form.txtDecWordInputMcpxt, Form.txtInputMcpxt, Form.txtChannelInputMcpxt))
    End Sub

    <Fact>
    Public Sub KeyFiltersPassDigitsHexLettersAndBackspace()
        ' Code 8 is Backspace, so both filters pass it.
        Assert.True(modCommon.InputDigit(Asc("0"c)) AndAlso modCommon.InputDigit(Asc("9"c)) AndAlso modCommon.InputDigit(8))
        Assert.False(modCommon.InputDigit(Asc("a"c)) OrElse modCommon.InputDigit(Asc("-"c)))
        Assert.True(modCommon.InputHexDigit(Asc("F"c)) AndAlso modCommon.InputHexDigit(Asc("a"c)) AndAlso modCommon.InputHexDigit(Asc("7"c)) AndAlso modCommon.InputHexDigit(8))
        ' Upper and lower case are tested apart: "a" passes but "g" and "G" do not.
        Assert.False(modCommon.InputHexDigit(Asc("G"c)) OrElse modCommon.InputHexDigit(Asc("g"c)) OrElse modCommon.InputHexDigit(Asc("@"c)))
    End Sub

    <Fact>
    Public Sub McpplusCounterInputKeepsItsChannelAfterModeSwitch()
        With Form
            .smnuFinderSource.PerformClick()
            .smnuFinderWord.PerformClick()
            ' After a round trip through source mode, the counter input word is back at 5129 (hex
            ' 1409).
            Assert.Equal("5129 1409", Texts(.txtDecWordCounterInputMcpplus, .txtHexWordCounterInputMcpplus))
        End With
    End Sub

    <Fact>
    Public Sub DfcpOutputHexFromFFFFIsCappedAt02FF()
        With Form
            .smnuFinderSource.PerformClick()
            ' FFFF is past the top, so the box is set to 02FF and the point to 255.
            .txtHexWordOutputDfcp.Text = "FFFF"
            Assert.Equal("02FF 255", Texts(.txtHexWordOutputDfcp, .txtOutputDfcp))
        End With
    End Sub
End Class
