''' <summary>
''' Converts between register word addresses and the point numbers shown to the user for several
''' address maps, writing every result straight into controls on frmWordFinder instead of returning
''' it. Most of the single-value routines pick the direction from smnuFinderWord.Checked: unchecked
''' turns a word into a point (and channel), and checked turns a point into a word shown both in
''' decimal and as four hex digits. The virtual routines pick the direction from whether Virtual is
''' zero. The DFCK2 and DFCL routines fill grids whose rows are created by the Init routines, so
''' those must run first, and each number is written in decimal or hex according to an option
''' button. The ChangeCellColor routines color the same controls to match that button.
''' </summary>
Module modFunction


#Region "Function for Word Finder"
    ''' <summary>
    ''' Word-to-point direction (menu unchecked): the If chain picks the channel from the first
    ''' upper bound Input falls under, so it relies on MCPXT_OFFSET_INCH2 &lt; INCH3 &lt; INCH4, and
    ''' any word at or above INCH4 is channel 4. For example, Input = MCPXT_OFFSET_INCH3 + 5 shows
    ''' point 5 on channel 3. Channel is ignored in this direction.
    ''' </summary>
    Sub UpdateResultInputMcpxt(ByVal Input As Integer, Optional ByVal Channel As Integer = 0)
        If (frmWordFinder.smnuFinderWord.Checked = False) Then
            If (Input < MCPXT_OFFSET_INCH2) Then
                ' Channel 1 shows the word itself, with no offset removed, unlike channels 2 to 4.
                frmWordFinder.txtInputMcpxt.Text = Input
                frmWordFinder.txtChannelInputMcpxt.Text = "1"
            ElseIf (Input < MCPXT_OFFSET_INCH3) Then
                frmWordFinder.txtInputMcpxt.Text = Input - MCPXT_OFFSET_INCH2
                frmWordFinder.txtChannelInputMcpxt.Text = "2"
            ElseIf (Input < MCPXT_OFFSET_INCH4) Then
                frmWordFinder.txtInputMcpxt.Text = Input - MCPXT_OFFSET_INCH3
                frmWordFinder.txtChannelInputMcpxt.Text = "3"
            Else
                frmWordFinder.txtInputMcpxt.Text = Input - MCPXT_OFFSET_INCH4
                frmWordFinder.txtChannelInputMcpxt.Text = "4"
            End If
        Else
            ' Point-to-word direction: Channel picks which offset is added to the point. The
            ' default Channel of 0, or any value outside 1 to 4, matches no Case and leaves both
            ' boxes unchanged.
            Select Case Channel
                Case 1
                    frmWordFinder.txtDecWordInputMcpxt.Text = Input
                    ' Right("0000" & Hex(x), 4) left-pads to four hex digits and keeps only the
                    ' last four, so 26 shows as "001A" and a word above &HFFFF would lose its high
                    ' digits.
                    frmWordFinder.txtHexWordInputMcpxt.Text = Right("0000" & Hex(Input), 4)
                Case 2
                    frmWordFinder.txtDecWordInputMcpxt.Text = Input + MCPXT_OFFSET_INCH2
                    frmWordFinder.txtHexWordInputMcpxt.Text = Right("0000" & Hex(Input + MCPXT_OFFSET_INCH2), 4)
                Case 3
                    frmWordFinder.txtDecWordInputMcpxt.Text = Input + MCPXT_OFFSET_INCH3
                    frmWordFinder.txtHexWordInputMcpxt.Text = Right("0000" & Hex(Input + MCPXT_OFFSET_INCH3), 4)
                Case 4
                    frmWordFinder.txtDecWordInputMcpxt.Text = Input + MCPXT_OFFSET_INCH4
                    frmWordFinder.txtHexWordInputMcpxt.Text = Right("0000" & Hex(Input + MCPXT_OFFSET_INCH4), 4)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same structure as the input conversion, but channel 1 also has MCPXT_OFFSET_OUTCH1 removed
    ''' and added back, so for all four channels word = point + channel offset in both directions.
    ''' </summary>
    Sub UpdateResultOutputMcpxt(ByVal Output As Integer, Optional ByVal Channel As Integer = 0)
        If (frmWordFinder.smnuFinderWord.Checked = False) Then
            If (Output < MCPXT_OFFSET_OUTCH2) Then
                frmWordFinder.txtOutputMcpxt.Text = Output - MCPXT_OFFSET_OUTCH1
                frmWordFinder.txtChannelOutputMcpxt.Text = "1"
            ElseIf (Output < MCPXT_OFFSET_OUTCH3) Then
                frmWordFinder.txtOutputMcpxt.Text = Output - MCPXT_OFFSET_OUTCH2
                frmWordFinder.txtChannelOutputMcpxt.Text = "2"
            ElseIf (Output < MCPXT_OFFSET_OUTCH4) Then
                frmWordFinder.txtOutputMcpxt.Text = Output - MCPXT_OFFSET_OUTCH3
                frmWordFinder.txtChannelOutputMcpxt.Text = "3"
            Else
                frmWordFinder.txtOutputMcpxt.Text = Output - MCPXT_OFFSET_OUTCH4
                frmWordFinder.txtChannelOutputMcpxt.Text = "4"
            End If
        Else
            Select Case Channel
                Case 1
                    frmWordFinder.txtDecWordOutputMcpxt.Text = Output + MCPXT_OFFSET_OUTCH1
                    frmWordFinder.txtHexWordOutputMcpxt.Text = Right("0000" & Hex(Output + MCPXT_OFFSET_OUTCH1), 4)
                Case 2
                    frmWordFinder.txtDecWordOutputMcpxt.Text = Output + MCPXT_OFFSET_OUTCH2
                    frmWordFinder.txtHexWordOutputMcpxt.Text = Right("0000" & Hex(Output + MCPXT_OFFSET_OUTCH2), 4)
                Case 3
                    frmWordFinder.txtDecWordOutputMcpxt.Text = Output + MCPXT_OFFSET_OUTCH3
                    frmWordFinder.txtHexWordOutputMcpxt.Text = Right("0000" & Hex(Output + MCPXT_OFFSET_OUTCH3), 4)
                Case 4
                    frmWordFinder.txtDecWordOutputMcpxt.Text = Output + MCPXT_OFFSET_OUTCH4
                    frmWordFinder.txtHexWordOutputMcpxt.Text = Right("0000" & Hex(Output + MCPXT_OFFSET_OUTCH4), 4)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The direction comes from [Virtual], not the menu. A value of 0 turns word Add and bit Bit
    ''' into a 1-based virtual number, and any other value turns that virtual number into a word and
    ''' bit, with sixteen virtuals per word. Example: Add = MCPXT_OFFSET_V + 2, Bit = 3 gives 2*16 +
    ''' 3 + 1 = 36.
    ''' </summary>
    Sub UpdateResultVirtualMcpxt(ByVal [Virtual] As Integer, Optional ByVal Add As Integer = 0, Optional ByVal Bit As Integer = 0)
        If ([Virtual] = 0) Then
            frmWordFinder.txtVirtualMcpxt.Text = (Add - MCPXT_OFFSET_V) * 16 + Bit + 1
            Exit Sub
        Else
            ' Subtracting 1 makes numbering 0-based, so virtuals 1 to 16 share the first word as
            ' bits 0 to 15. Back from the example, 36 gives 35 \ 16 = 2, which is word
            ' MCPXT_OFFSET_V + 2, and 35 Mod 16 = 3.
            frmWordFinder.txtDecWordVirtualMcpxt.Text = MCPXT_OFFSET_V + ([Virtual] - 1) \ 16
            frmWordFinder.txtHexWordVirtualMcpxt.Text = Right("0000" & Hex(MCPXT_OFFSET_V + ([Virtual] - 1) \ 16), 4)
            frmWordFinder.txtBitVirtualMcpxt.Text = ([Virtual] - 1) Mod 16
        End If
    End Sub

    ''' <summary>
    ''' Registers use a plain offset: the word minus MCPXT_OFFSET_R one way and the point plus it
    ''' the other, so the two branches are exact inverses.
    ''' </summary>
    Sub UpdateResultRegisterMcpxt(ByVal Register As Integer)
        If (frmWordFinder.smnuFinderWord.Checked = False) Then
            frmWordFinder.txtRegisterMcpxt.Text = Register - MCPXT_OFFSET_R
        Else
            frmWordFinder.txtDecWordRegisterMcpxt.Text = MCPXT_OFFSET_R + Register
            frmWordFinder.txtHexWordRegisterMcpxt.Text = Right("0000" & Hex(MCPXT_OFFSET_R + Register), 4)
        End If
    End Sub

    ''' <summary>
    ''' Same exact-inverse offset rule as registers, based at MCPXT_OFFSET_C.
    ''' </summary>
    Sub UpdateResultCounterMcpxt(ByVal Counter As Integer)
        If (frmWordFinder.smnuFinderWord.Checked = False) Then
            frmWordFinder.txtCounterMcpxt.Text = Counter - MCPXT_OFFSET_C
        Else
            frmWordFinder.txtDecWordCounterMcpxt.Text = MCPXT_OFFSET_C + Counter
            frmWordFinder.txtHexWordCounterMcpxt.Text = Right("0000" & Hex(MCPXT_OFFSET_C + Counter), 4)
        End If
    End Sub

#End Region

#Region "MCP+ Project Function"

    ''' <summary>
    ''' A one-word shift with no named offset: word w shows point w - 1 and point p shows word p +
    ''' 1, so point 1 is word 2 both ways.
    ''' </summary>
    Sub UpdateResultInputMcpplus(ByVal Input As Integer)
        If (frmWordFinder.smnuFinderWord.Checked = False) Then
            frmWordFinder.txtInputMcpplus.Text = Input - 1
        Else
            frmWordFinder.txtDecWordInputMcpplus.Text = Input + 1
            frmWordFinder.txtHexWordInputMcpplus.Text = Right("0000" & Hex(Input + 1), 4)
        End If
    End Sub

    ''' <summary>
    ''' Analog inputs take 8 words per input and 2 words per channel, giving four channels per
    ''' input. Channel is only used in the point-to-word direction.
    ''' </summary>
    Sub UpdateResultAnalogInputMcpplus(ByVal Input As Integer, ByVal Channel As Integer)
        If (frmWordFinder.smnuFinderWord.Checked = False) Then
            ' The \ operator binds tighter than Mod, so the channel is ((word - AIN) \ 2) Mod 4.
            ' Example: word MCPPLUS_OFFSET_AIN + 13 gives 13 \ 8 + 1 = input 2 and (6 Mod 4) + 1 =
            ' channel 3. Both words of the pair (offsets 12 and 13) give the same result.
            frmWordFinder.txtAnalogInputMcpplus.Text = (Input - MCPPLUS_OFFSET_AIN) \ 8 + 1
            frmWordFinder.txtChannelAnalogInputMcpplus.Text = ((Input - MCPPLUS_OFFSET_AIN) \ 2 Mod 4) + 1
        Else
            ' The trailing + 1 lands on the second word of the channel's pair. Input 2, channel 3
            ' gives 8 + 4 + 1, which is MCPPLUS_OFFSET_AIN + 13 and round-trips to the example
            ' above.
            frmWordFinder.txtDecWordAnalogInputMcpplus.Text = (Input - 1) * 8 + 2 * (Channel - 1) + MCPPLUS_OFFSET_AIN + 1
            frmWordFinder.txtHexWordAnalogInputMcpplus.Text = Right("0000" & Hex((Input - 1) * 8 + 2 * (Channel - 1) + MCPPLUS_OFFSET_AIN + 1), 4)
        End If
    End Sub

    ''' <summary>
    ''' Same layout as the analog inputs (8 words per input, 2 per channel), based at
    ''' MCPPLUS_OFFSET_CIN.
    ''' </summary>
    Sub UpdateResultCounterInputMcpplus(ByVal Input As Integer, ByVal Channel As Integer)
        If (frmWordFinder.smnuFinderWord.Checked = False) Then
            frmWordFinder.txtCounterInputMcpplus.Text = (Input - MCPPLUS_OFFSET_CIN) \ 8 + 1
            frmWordFinder.txtChannelCounterInputMcpplus.Text = ((Input - MCPPLUS_OFFSET_CIN) \ 2 Mod 4) + 1
        Else
            frmWordFinder.txtDecWordCounterInputMcpplus.Text = (Input - 1) * 8 + 2 * (Channel - 1) + MCPPLUS_OFFSET_CIN + 1
            frmWordFinder.txtHexWordCounterInputMcpplus.Text = Right("0000" & Hex((Input - 1) * 8 + 2 * (Channel - 1) + MCPPLUS_OFFSET_CIN + 1), 4)
        End If
    End Sub

    ''' <summary>
    ''' Word and point differ by MCPPLUS_OFFSET_OUTPUT plus one extra word, and the two branches are
    ''' exact inverses.
    ''' </summary>
    Sub UpdateResultOutputMcpplus(ByVal Output As Integer)

        If (frmWordFinder.smnuFinderWord.Checked = False) Then
            ' MCPPLUS_OFFSET_OUTPUT is 128, so output 1 maps to word 130 and back.
            frmWordFinder.txtOutputMcpplus.Text = Output - MCPPLUS_OFFSET_OUTPUT - 1
        Else
            frmWordFinder.txtDecWordOutputMcpplus.Text = Output + MCPPLUS_OFFSET_OUTPUT + 1
            frmWordFinder.txtHexWordOutputMcpplus.Text = Right("0000" & Hex(Output + MCPPLUS_OFFSET_OUTPUT + 1), 4)
        End If
    End Sub

    ''' <summary>
    ''' Like the MCPXT virtual conversion, but with eight virtuals per word and a further one-word
    ''' shift after MCPPLUS_OFFSET_VIN. Example: virtual 10 gives word VIN + 9 \ 8 + 1 = VIN + 2 and
    ''' bit 9 Mod 8 = 1. Back, (2 - 1) * 8 + 1 + 1 = 10.
    ''' </summary>
    Sub UpdateResultVirtualMcpplus(ByVal [Virtual] As Integer, Optional ByVal Add As Integer = 0, Optional ByVal Bit As Integer = 0)
        If ([Virtual] = 0) Then
            frmWordFinder.txtVirtualMcpplus.Text = (Add - MCPPLUS_OFFSET_VIN - 1) * 8 + Bit + 1
            Exit Sub
        Else
            frmWordFinder.txtDecWordVirtualMcpplus.Text = MCPPLUS_OFFSET_VIN + ([Virtual] - 1) \ 8 + 1
            frmWordFinder.txtHexWordVirtualMcpplus.Text = Right("0000" & Hex(MCPPLUS_OFFSET_VIN + ([Virtual] - 1) \ 8 + 1), 4)
            frmWordFinder.txtBitVirtualMcpplus.Text = ([Virtual] - 1) Mod 8
        End If
    End Sub

    ''' <summary>
    ''' Same offset-plus-one rule as MCP+ outputs, with MCPPLUS_OFFSET_COUNTER as the base.
    ''' </summary>
    Sub UpdateResultCounterMcpplus(ByVal Counter As Integer)
        If (frmWordFinder.smnuFinderWord.Checked = False) Then
            ' MCPPLUS_OFFSET_COUNTER is 1280, so counter 1 maps to word 1282 and back.
            frmWordFinder.txtCounterMcpplus.Text = Counter - MCPPLUS_OFFSET_COUNTER - 1
        Else
            frmWordFinder.txtDecWordCounterMcpplus.Text = Counter + MCPPLUS_OFFSET_COUNTER + 1
            frmWordFinder.txtHexWordCounterMcpplus.Text = Right("0000" & Hex(Counter + MCPPLUS_OFFSET_COUNTER + 1), 4)
        End If
    End Sub
#End Region

#Region "Digital Function Control Panel Function"

    ''' <summary>
    ''' DFCP inputs have no offset: word and point are the same number in both directions, so only
    ''' the display format differs.
    ''' </summary>
    Sub UpdateResultInputDfcp(ByVal Input As Integer)
        If (frmWordFinder.smnuFinderWord.Checked = False) Then
            frmWordFinder.txtInputDfcp.Text = Input
        Else
            frmWordFinder.txtDecWordInputDfcp.Text = Input
            frmWordFinder.txtHexWordInputDfcp.Text = Right("0000" & Hex(Input), 4)
        End If
    End Sub

    ''' <summary>
    ''' Output, register and counter each use a single offset, added in one direction and removed in
    ''' the other.
    ''' </summary>
    Sub UpdateResultOutputDfcp(ByVal Output As Integer)
        If (frmWordFinder.smnuFinderWord.Checked = False) Then
            frmWordFinder.txtOutputDfcp.Text = Output - DFCP_OFFSET_O
        Else
            frmWordFinder.txtDecWordOutputDfcp.Text = Output + DFCP_OFFSET_O
            frmWordFinder.txtHexWordOutputDfcp.Text = Right("0000" & Hex(Output + DFCP_OFFSET_O), 4)
        End If
    End Sub

    ''' <summary>
    ''' Same sixteen-per-word virtual layout as MCPXT, with DFCP_OFFSET_V as the first word.
    ''' </summary>
    Sub UpdateResultVirtualDfcp(ByVal [Virtual] As Integer, Optional ByVal Add As Integer = 0, Optional ByVal Bit As Integer = 0)
        If ([Virtual] = 0) Then
            frmWordFinder.txtVirtualDfcp.Text = (Add - DFCP_OFFSET_V) * 16 + Bit + 1
            Exit Sub
        Else
            frmWordFinder.txtDecWordVirtualDfcp.Text = DFCP_OFFSET_V + ([Virtual] - 1) \ 16
            frmWordFinder.txtHexWordVirtualDfcp.Text = Right("0000" & Hex(DFCP_OFFSET_V + ([Virtual] - 1) \ 16), 4)
            frmWordFinder.txtBitVirtualDfcp.Text = ([Virtual] - 1) Mod 16
        End If
    End Sub

    Sub UpdateResultRegisterDfcp(ByVal Register As Integer)
        If (frmWordFinder.smnuFinderWord.Checked = False) Then
            frmWordFinder.txtRegisterDfcp.Text = Register - DFCP_OFFSET_R
        Else
            frmWordFinder.txtDecWordRegisterDfcp.Text = DFCP_OFFSET_R + Register
            frmWordFinder.txtHexWordRegisterDfcp.Text = Right("0000" & Hex(DFCP_OFFSET_R + Register), 4)
        End If
    End Sub

    Sub UpdateResultCounterDfcp(ByVal Counter As Integer)
        If (frmWordFinder.smnuFinderWord.Checked = False) Then
            frmWordFinder.txtCounterDfcp.Text = Counter - DFCP_OFFSET_C
        Else
            frmWordFinder.txtDecWordCounterDfcp.Text = DFCP_OFFSET_C + Counter
            frmWordFinder.txtHexWordCounterDfcp.Text = Right("0000" & Hex(DFCP_OFFSET_C + Counter), 4)
        End If
    End Sub

#End Region

#Region "Digital Function Time Stamp Function"
    ''' <summary>
    ''' Two offsets stack here, MODBUS_OFFSET and DFTS_OFFSET_IN. Both are removed on word-to-point
    ''' and both added on point-to-word, so the branches are exact inverses.
    ''' </summary>
    Sub UpdateResultInputDfts(ByVal Input As Integer)
        If (frmWordFinder.smnuFinderWord.Checked = False) Then
            frmWordFinder.txtInputDfts.Text = Input - MODBUS_OFFSET - DFTS_OFFSET_IN
        Else
            frmWordFinder.txtDecWordInputDfts.Text = Input + DFTS_OFFSET_IN + MODBUS_OFFSET
            frmWordFinder.txtHexWordInputDfts.Text = Right("0000" & Hex(Input + DFTS_OFFSET_IN + MODBUS_OFFSET), 4)
        End If
    End Sub

    ''' <summary>
    ''' Same two-offset rule, using DFTS_OFFSET_OUT in place of the input offset.
    ''' </summary>
    Sub UpdateResultOutputDfts(ByVal Output As Integer)
        If (frmWordFinder.smnuFinderWord.Checked = False) Then
            ' DFTS_OFFSET_OUT is 256, so output 1 maps to word 258 and back.
            frmWordFinder.txtOutputDfts.Text = Output - DFTS_OFFSET_OUT - MODBUS_OFFSET
        Else
            frmWordFinder.txtDecWordOutputDfts.Text = Output + DFTS_OFFSET_OUT + MODBUS_OFFSET
            frmWordFinder.txtHexWordOutputDfts.Text = Right("0000" & Hex(Output + DFTS_OFFSET_OUT + MODBUS_OFFSET), 4)
        End If
    End Sub

#End Region

#Region "Digital Function Control SO2"

    ''' <summary>
    ''' Fills every DFCK2 word for one ID and zone in a single pass. Each ID spans 1280 words and
    ''' each zone 64 words within it. Values are decimal numbers or four-digit hex strings depending
    ''' on optDecDfck2. The rows written here exist only after InitAsciiDfck2 and InitTimeSlotDfck2
    ''' have run.
    ''' </summary>
    Sub UpdateResultInputDfck2(ByVal ID As Integer, ByVal Zone As Integer)
        Dim K As Integer
        For Y As Integer = 0 To frmWordFinder.dgvAscii.ColumnCount - 1
            If frmWordFinder.optDecDfck2.Checked = True Then
                frmWordFinder.dgvAscii.Item(Y, 0).Value = DFCK2_OFFSET + 1280 * (ID - 1) + 64 * (Zone - 1) + Y
                frmWordFinder.dgvAscii.Item(Y, 1).Value = DFCK2_OFFSET + 1280 * (ID - 1) + 64 * (Zone - 1) + Y + 8
            Else
                frmWordFinder.dgvAscii.Item(Y, 0).Value = Right("0000" & Hex(DFCK2_OFFSET + 1280 * (ID - 1) + 64 * (Zone - 1) + Y), 4)
                frmWordFinder.dgvAscii.Item(Y, 1).Value = Right("0000" & Hex(DFCK2_OFFSET + 1280 * (ID - 1) + 64 * (Zone - 1) + Y + 8), 4)
            End If
        Next
        ' Each time-slot row uses two consecutive words, column 0 the first and column 1 the
        ' second, and K advances by 2 per row. For ID 1, zone 1, row 0 gets &H8010 and &H8011, and
        ' row 1 gets &H8012 and &H8013.
        For Y As Integer = 0 To frmWordFinder.dgvTimeSlot.RowCount - 1
            If frmWordFinder.optDecDfck2.Checked = True Then
                frmWordFinder.dgvTimeSlot.Item(0, Y).Value = CDbl(&H8010) + 1280 * (ID - 1) + 64 * (Zone - 1) + K
                ' In decimal mode, column 1 reads back the number just stored in column 0 and adds
                ' 1. Hex mode recomputes the sum instead, since the cell then holds a hex string.
                frmWordFinder.dgvTimeSlot.Item(1, Y).Value = CInt(frmWordFinder.dgvTimeSlot.Item(0, Y).Value) + 1
            Else
                frmWordFinder.dgvTimeSlot.Item(0, Y).Value = Right("0000" & Hex(CDbl(&H8010) + 1280 * (ID - 1) + 64 * (Zone - 1) + K), 4)
                frmWordFinder.dgvTimeSlot.Item(1, Y).Value = Right("0000" & Hex(CDbl(&H8010) + 1280 * (ID - 1) + 64 * (Zone - 1) + K + 1), 4)
            End If
            K = K + 2
        Next
        ' After the loop, K equals twice the row count, so the mode word is the one just after the
        ' last slot. With the 21 rows set by InitTimeSlotDfck2, it is &H8010 + 42 for ID 1, zone
        ' 1.
        If frmWordFinder.optDecDfck2.Checked = True Then
            frmWordFinder.txtModeDfck2.Text = CDbl(&H8010) + 1280 * (ID - 1) + 64 * (Zone - 1) + K
            frmWordFinder.lblDecHexDfck2a.Text = "Dec"
        Else
            frmWordFinder.txtModeDfck2.Text = Right("0000" & Hex(CDbl(&H8010) + 1280 * (ID - 1) + 64 * (Zone - 1) + K), 4)
            frmWordFinder.lblDecHexDfck2a.Text = "Hex"
        End If
        ' The reset word depends only on ID, so every zone of one ID shows the same reset address.
        If frmWordFinder.optDecDfck2.Checked = True Then
            frmWordFinder.txtResetDfck2.Text = RESET_DFCK2_OFFSET + 1280 * (ID - 1)
            frmWordFinder.lblDecHexDfck2b.Text = "Dec"
        Else
            frmWordFinder.txtResetDfck2.Text = Right("0000" & Hex(RESET_DFCK2_OFFSET + 1280 * (ID - 1)), 4)
            frmWordFinder.lblDecHexDfck2b.Text = "Hex"
        End If
    End Sub

    ''' <summary>
    ''' Colors every DFCK2 cell and the mode and reset boxes yellow in decimal mode and cyan in hex
    ''' mode, keyed off the same optDecDfck2 that sets the number format. SelectionBackColor gets
    ''' the same color, so a selected cell keeps the mode color.
    ''' </summary>
    Sub ChangeCellColorDfck2()
        For I As Integer = 0 To frmWordFinder.dgvTimeSlot.RowCount - 1
            For J As Integer = 0 To frmWordFinder.dgvTimeSlot.ColumnCount - 1
                If (frmWordFinder.optDecDfck2.Checked = True) Then
                    frmWordFinder.dgvTimeSlot.Item(J, I).Style.BackColor = Color.Yellow
                    frmWordFinder.dgvTimeSlot.Item(J, I).Style.SelectionBackColor = Color.Yellow
                Else
                    frmWordFinder.dgvTimeSlot.Item(J, I).Style.BackColor = Color.Cyan
                    frmWordFinder.dgvTimeSlot.Item(J, I).Style.SelectionBackColor = Color.Cyan
                End If
            Next
        Next
        For I As Integer = 0 To frmWordFinder.dgvAscii.RowCount - 1
            For J As Integer = 0 To frmWordFinder.dgvAscii.ColumnCount - 1
                If (frmWordFinder.optDecDfck2.Checked = True) Then
                    frmWordFinder.dgvAscii.Item(J, I).Style.BackColor = Color.Yellow
                    frmWordFinder.dgvAscii.Item(J, I).Style.SelectionBackColor = Color.Yellow
                Else
                    frmWordFinder.dgvAscii.Item(J, I).Style.BackColor = Color.Cyan
                    frmWordFinder.dgvAscii.Item(J, I).Style.SelectionBackColor = Color.Cyan
                End If
            Next
        Next
        If (frmWordFinder.optDecDfck2.Checked = True) Then
            frmWordFinder.txtModeDfck2.BackColor = Color.Yellow
            frmWordFinder.txtResetDfck2.BackColor = Color.Yellow
        Else
            frmWordFinder.txtModeDfck2.BackColor = Color.Cyan
            frmWordFinder.txtResetDfck2.BackColor = Color.Cyan
        End If
    End Sub

#End Region

#Region "Digital Function Calendar Function"
    ''' <summary>
    ''' Fills every DFCL word for one ID, where each ID spans 1024 words. Set points, season and
    ''' reset depend only on ID, descriptions also depend on Zone, and only the operation grid uses
    ''' Point. Row 1 of the set-point and operation grids is &amp;H200 words after row 0, so those
    ''' grids need the two rows made by their Init routines.
    ''' </summary>
    Sub UpdateResultInputDfcl(ByVal ID As Integer, ByVal Zone As Integer, ByVal Point As Integer)
        Dim I As Integer, SetPoint2Column As Integer
        ' This loop stops two columns short of the end, and the next loop gives those last two
        ' columns their own base.
        For I = 0 To frmWordFinder.dgvSetPoint.ColumnCount - 3
            If frmWordFinder.optDecDfcl.Checked = True Then
                frmWordFinder.dgvSetPoint.Item(I, 0).Value = DFCL_SETPOINTADD + I + 1024 * (ID - 1)
                frmWordFinder.dgvSetPoint.Item(I, 1).Value = DFCL_SETPOINTADD + I + 1024 * (ID - 1) + &H200
            Else
                frmWordFinder.dgvSetPoint.Item(I, 0).Value = Right("0000" & Hex(DFCL_SETPOINTADD + I + 1024 * (ID - 1)), 4)
                frmWordFinder.dgvSetPoint.Item(I, 1).Value = Right("0000" & Hex(DFCL_SETPOINTADD + I + 1024 * (ID - 1) + &H200), 4)
            End If
        Next
        ' SetPoint2Column keeps the index the first loop stopped at, which is ColumnCount - 2.
        ' The last two columns therefore restart from &HA8FC. With the season word &HA8FE and the
        ' reset word &HA8FF, they make a run of four consecutive words per ID.
        SetPoint2Column = I
        For I = SetPoint2Column To frmWordFinder.dgvSetPoint.ColumnCount - 1
            If frmWordFinder.optDecDfcl.Checked = True Then
                ' I - SetPoint2Column restarts the count at 0, so the last two columns get
                ' DFCL_SETPOINT2ADD and the word after it, plus the ID block.
                frmWordFinder.dgvSetPoint.Item(I, 0).Value = DFCL_SETPOINT2ADD + (I - SetPoint2Column) + 1024 * (ID - 1)
                frmWordFinder.dgvSetPoint.Item(I, 1).Value = DFCL_SETPOINT2ADD + (I - SetPoint2Column) + 1024 * (ID - 1) + &H200
            Else
                frmWordFinder.dgvSetPoint.Item(I, 0).Value = Right("0000" & Hex(DFCL_SETPOINT2ADD + (I - SetPoint2Column) + 1024 * (ID - 1)), 4)
                frmWordFinder.dgvSetPoint.Item(I, 1).Value = Right("0000" & Hex(DFCL_SETPOINT2ADD + (I - SetPoint2Column) + 1024 * (ID - 1) + &H200), 4)
            End If
        Next
        Dim N As Integer = 0
        For I = 0 To frmWordFinder.dgvOperation.ColumnCount - 1
            If frmWordFinder.optDecDfcl.Checked = True Then
                ' Each point takes two words (row 0, and row 1 one word later), each zone 128
                ' words, and N steps 16 words per column pair. For ID 1, zone 1, point 3: column 0
                ' gets DFCL_STARTADD + 4 and + 5, column 1 those plus &H200, and column 2
                ' DFCL_STARTADD + 20 and + 21.
                frmWordFinder.dgvOperation.Item(I, 0).Value = DFCL_STARTADD + 1024 * (ID - 1) + 2 * (Point - 1) + 128 * (Zone - 1) + 16 * N
                frmWordFinder.dgvOperation.Item(I, 1).Value = DFCL_STARTADD + 1024 * (ID - 1) + 2 * (Point - 1) + 128 * (Zone - 1) + 16 * N + 1
                I = I + 1
                frmWordFinder.dgvOperation.Item(I, 0).Value = DFCL_STARTADD + 1024 * (ID - 1) + 2 * (Point - 1) + 128 * (Zone - 1) + &H200 + 16 * N
                frmWordFinder.dgvOperation.Item(I, 1).Value = DFCL_STARTADD + 1024 * (ID - 1) + 2 * (Point - 1) + 128 * (Zone - 1) + &H200 + 16 * N + 1
                N = N + 1
            Else
                frmWordFinder.dgvOperation.Item(I, 0).Value = Right("0000" & Hex(DFCL_STARTADD + 1024 * (ID - 1) + 2 * (Point - 1) + 128 * (Zone - 1) + 16 * N), 4)
                frmWordFinder.dgvOperation.Item(I, 1).Value = Right("0000" & Hex(DFCL_STARTADD + 1024 * (ID - 1) + 2 * (Point - 1) + 128 * (Zone - 1) + 16 * N + 1), 4)
                I = I + 1
                frmWordFinder.dgvOperation.Item(I, 0).Value = Right("0000" & Hex(DFCL_STARTADD + 1024 * (ID - 1) + 2 * (Point - 1) + 128 * (Zone - 1) + &H200 + 16 * N), 4)
                frmWordFinder.dgvOperation.Item(I, 1).Value = Right("0000" & Hex(DFCL_STARTADD + 1024 * (ID - 1) + 2 * (Point - 1) + 128 * (Zone - 1) + &H200 + 16 * N + 1), 4)
                N = N + 1
            End If
        Next
        ' One word per column, in row 0 only, offset by zone but not by point.
        For I = 0 To frmWordFinder.dgvDescription.ColumnCount - 1
            If frmWordFinder.optDecDfcl.Checked = True Then
                frmWordFinder.dgvDescription.Item(I, 0).Value = DFCL_DESCRIPTIONADD + I + 1024 * (ID - 1) + 128 * (Zone - 1)
            Else
                frmWordFinder.dgvDescription.Item(I, 0).Value = Right("0000" & Hex(DFCL_DESCRIPTIONADD + I + 1024 * (ID - 1) + 128 * (Zone - 1)), 4)
            End If
        Next
        If frmWordFinder.optDecDfcl.Checked = True Then
            frmWordFinder.txtSeasonDfcl.Text = DFCL_SEASONADD + 1024 * (ID - 1)
            frmWordFinder.lblDecHexDfcla.Text = "Dec"
        Else
            frmWordFinder.txtSeasonDfcl.Text = Right("0000" & Hex(DFCL_SEASONADD + 1024 * (ID - 1)), 4)
            frmWordFinder.lblDecHexDfcla.Text = "Hex"
        End If
        If frmWordFinder.optDecDfcl.Checked = True Then
            ' The reset word is the one right after the season word for the same ID.
            frmWordFinder.txtResetDfcl.Text = DFCL_SEASONADD + 1024 * (ID - 1) + 1
            frmWordFinder.lblDecHexDfclb.Text = "Dec"
        Else
            frmWordFinder.txtResetDfcl.Text = Right("0000" & Hex(DFCL_SEASONADD + 1024 * (ID - 1) + 1), 4)
            frmWordFinder.lblDecHexDfclb.Text = "Hex"
        End If
    End Sub

    ''' <summary>
    ''' Same yellow-for-decimal, cyan-for-hex scheme as ChangeCellColorDfck2, applied to all three
    ''' DFCL grids and the season and reset boxes, keyed off optDecDfcl.
    ''' </summary>
    Sub ChangeCellColorDfcl()
        For I As Integer = 0 To frmWordFinder.dgvSetPoint.RowCount - 1
            For J As Integer = 0 To frmWordFinder.dgvSetPoint.ColumnCount - 1
                If (frmWordFinder.optDecDfcl.Checked = True) Then
                    frmWordFinder.dgvSetPoint.Item(J, I).Style.BackColor = Color.Yellow
                    frmWordFinder.dgvSetPoint.Item(J, I).Style.SelectionBackColor = Color.Yellow
                Else
                    frmWordFinder.dgvSetPoint.Item(J, I).Style.BackColor = Color.Cyan
                    frmWordFinder.dgvSetPoint.Item(J, I).Style.SelectionBackColor = Color.Cyan
                End If

            Next
        Next
        For I As Integer = 0 To frmWordFinder.dgvOperation.RowCount - 1
            For J As Integer = 0 To frmWordFinder.dgvOperation.ColumnCount - 1
                If (frmWordFinder.optDecDfcl.Checked = True) Then
                    frmWordFinder.dgvOperation.Item(J, I).Style.BackColor = Color.Yellow
                    frmWordFinder.dgvOperation.Item(J, I).Style.SelectionBackColor = Color.Yellow
                Else
                    frmWordFinder.dgvOperation.Item(J, I).Style.BackColor = Color.Cyan
                    frmWordFinder.dgvOperation.Item(J, I).Style.SelectionBackColor = Color.Cyan
                End If
            Next
        Next
        For I As Integer = 0 To frmWordFinder.dgvDescription.RowCount - 1
            For J As Integer = 0 To frmWordFinder.dgvDescription.ColumnCount - 1
                If (frmWordFinder.optDecDfcl.Checked = True) Then
                    frmWordFinder.dgvDescription.Item(J, I).Style.BackColor = Color.Yellow
                    frmWordFinder.dgvDescription.Item(J, I).Style.SelectionBackColor = Color.Yellow
                Else
                    frmWordFinder.dgvDescription.Item(J, I).Style.BackColor = Color.Cyan
                    frmWordFinder.dgvDescription.Item(J, I).Style.SelectionBackColor = Color.Cyan
                End If
            Next
        Next
        If (frmWordFinder.optDecDfcl.Checked = True) Then
            frmWordFinder.txtSeasonDfcl.BackColor = Color.Yellow
            frmWordFinder.txtResetDfcl.BackColor = Color.Yellow
        Else
            frmWordFinder.txtSeasonDfcl.BackColor = Color.Cyan
            frmWordFinder.txtResetDfcl.BackColor = Color.Cyan

        End If
    End Sub

#End Region

#Region "Init Datagridviews"

    ''' <summary>
    ''' Creates 21 empty time-slot rows, headed 1 to 21. UpdateResultInputDfck2 gives each row a
    ''' pair of words, so this count also decides where the mode word lands.
    ''' </summary>
    Sub InitTimeSlotDfck2()
        Dim I, J As Integer
        ' Adds 3 pixels of padding above and below each row-header label.
        Dim P As Padding = New Padding(0, 3, 0, 3) '(left,top,right,bottom)
        With frmWordFinder.dgvTimeSlot
            .RowCount = 21
            .RowHeadersDefaultCellStyle.Padding = P
            ' add data
            For I = 0 To .ColumnCount - 1
                For J = 0 To .RowCount - 1
                    ' The header is set inside the column loop, so it is rewritten once per column
                    ' and left unset if the grid has no columns.
                    .Rows(J).HeaderCell.Value = (J + 1).ToString
                    .Item(I, J).Value = ""
                Next J
            Next I
        End With
    End Sub

    Sub InitAsciiDfck2()
        Dim I, J As Integer
        Dim P As Padding = New Padding(0, 3, 0, 3) '(left,top,right,bottom)
        With frmWordFinder.dgvAscii
            .RowCount = 2
            .RowHeadersDefaultCellStyle.Padding = P
            ' add data
            For I = 0 To .ColumnCount - 1
                For J = 0 To .RowCount - 1
                    .Rows(J).HeaderCell.Value = "Line " & (J + 1).ToString
                    .Item(I, J).Value = ""
                Next J
            Next I
            ' Sizes the grid to its header plus all rows and columns, taking every row as tall as
            ' row 0 and every column as wide as column 0. It needs at least one row and one column
            ' to exist.
            .Height = .ColumnHeadersHeight + .RowCount * .Rows(0).Height
            .Width = .RowHeadersWidth + .ColumnCount * .Columns(0).Width
        End With
    End Sub

    ''' <summary>
    ''' Row 0 is headed Winter and row 1 Summer. UpdateResultInputDfcl writes the row-1 words
    ''' &amp;H200 after the row-0 words.
    ''' </summary>
    Sub InitSetPointDfcl()
        Dim I, J As Integer
        Dim P As Padding = New Padding(0, 3, 0, 3) '(left,top,right,bottom)
        With frmWordFinder.dgvSetPoint
            .RowCount = 2
            .RowHeadersDefaultCellStyle.Padding = P
            .Rows(0).HeaderCell.Value = "Winter"
            .Rows(1).HeaderCell.Value = "Summer"
            ' add data
            For I = 0 To .ColumnCount - 1
                For J = 0 To .RowCount - 1
                    .Item(I, J).Value = ""
                Next J
            Next I
            .Height = .ColumnHeadersHeight + .RowCount * .Rows(0).Height
            .Width = .RowHeadersWidth + .ColumnCount * .Columns(0).Width
        End With
    End Sub

    ''' <summary>
    ''' Two rows, headed Time and T, hold the two consecutive words UpdateResultInputDfcl writes per
    ''' column. Unlike the set-point and description grids, this grid is not resized.
    ''' </summary>
    Sub InitOperationPointDfcl()
        ' Init Operation Setting Datagridview
        Dim I, J As Integer
        Dim P As Padding = New Padding(0, 3, 0, 3) '(left,top,right,bottom)
        With frmWordFinder.dgvOperation
            .RowCount = 2
            .RowHeadersDefaultCellStyle.Padding = P
            .Rows(0).HeaderCell.Value = "Time"
            .Rows(1).HeaderCell.Value = "T"
            ' add data
            For I = 0 To .ColumnCount - 1
                For J = 0 To .RowCount - 1
                    .Item(I, J).Value = ""
                Next J
            Next I

        End With
    End Sub

    ''' <summary>
    ''' A single row, since UpdateResultInputDfcl writes only row 0 of the descriptions, sized the
    ''' same way as the ASCII grid.
    ''' </summary>
    Sub InitDescriptionDfcl()
        Dim I, J As Integer
        Dim P As Padding = New Padding(0, 3, 0, 3) '(left,top,right,bottom)
        With frmWordFinder.dgvDescription
            .RowCount = 1
            .RowHeadersDefaultCellStyle.Padding = P
            ' add data
            For I = 0 To .ColumnCount - 1
                For J = 0 To .RowCount - 1
                    .Rows(J).HeaderCell.Value = "Line " & (J + 1).ToString
                    .Item(I, J).Value = ""
                Next J
            Next I
            .Height = .ColumnHeadersHeight + .RowCount * .Rows(0).Height
            .Width = .RowHeadersWidth + .ColumnCount * .Columns(0).Width
        End With
    End Sub
#End Region

End Module
