' Switches the McpPlus, DfCp and DfTs tables between two entry modes, and handles keyboard and
' mouse events for the McpXt word and hex boxes. The three Set routines read
' smnuFinderWord.Checked. When it is clear, the word and hex boxes are typed into and the address
' box is a read-only result; when it is set, the roles swap. Each routine then recalculates every
' row from whichever box is now the source. The McpXt handlers filter keystrokes, select all text
' on entry, clamp word numbers into range, show them as four-digit hex, and call the matching
' UpdateResult routine only while the menu item is clear.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmWordFinder
	Inherits System.Windows.Forms.Form
#Region "Set tables McpPlus, DfCp and DfTs"
	''' <summary>
	''' Colour marks each box's role: White for boxes the user may type in, Yellow for read-only
	''' results, Cyan for read-only hex or channel boxes. Each row is recalculated right after its
	''' boxes are switched, so the shown results come from the new source box.
	''' </summary>
	Private Sub SetMcpplusTables()
		' Clear menu item: word numbers are the input, so the address box becomes a read-only
		' result.
		If Not smnuFinderWord.Checked Then
			txtInputMcpplus.ReadOnly = True
			txtInputMcpplus.BackColor = System.Drawing.Color.Yellow
			txtDecWordInputMcpplus.ReadOnly = False
			txtDecWordInputMcpplus.BackColor = System.Drawing.Color.White
			txtHexWordInputMcpplus.ReadOnly = False
			txtHexWordInputMcpplus.BackColor = System.Drawing.Color.White
			' Val gives 0 for non-numeric text, so an unset word box still drives a recalculation
			' with 0.
			UpdateResultInputMcpplus(Val(txtDecWordInputMcpplus.Text))
			txtAnalogInputMcpplus.ReadOnly = True
			txtAnalogInputMcpplus.BackColor = System.Drawing.Color.Yellow
			' The channel cannot be typed in this mode.
			txtChannelAnalogInputMcpplus.ReadOnly = True
			txtChannelAnalogInputMcpplus.BackColor = System.Drawing.Color.Cyan
			txtDecWordAnalogInputMcpplus.ReadOnly = False
			txtDecWordAnalogInputMcpplus.BackColor = System.Drawing.Color.White
			txtHexWordAnalogInputMcpplus.ReadOnly = False
			txtHexWordAnalogInputMcpplus.BackColor = System.Drawing.Color.White
			' The channel box is read-only here, so channel 0 is passed instead of its text.
			UpdateResultAnalogInputMcpplus(Val(txtDecWordAnalogInputMcpplus.Text), 0)
			txtCounterInputMcpplus.ReadOnly = True
			txtCounterInputMcpplus.BackColor = System.Drawing.Color.Yellow
			txtChannelCounterInputMcpplus.ReadOnly = True
			txtChannelCounterInputMcpplus.BackColor = System.Drawing.Color.Cyan
			txtDecWordCounterInputMcpplus.ReadOnly = False
			txtDecWordCounterInputMcpplus.BackColor = System.Drawing.Color.White
			txtHexWordCounterInputMcpplus.ReadOnly = False
			txtHexWordCounterInputMcpplus.BackColor = System.Drawing.Color.White
			UpdateResultCounterInputMcpplus(Val(txtDecWordCounterInputMcpplus.Text), 0)
			txtOutputMcpplus.ReadOnly = True
			txtOutputMcpplus.BackColor = System.Drawing.Color.Yellow
			txtDecWordOutputMcpplus.ReadOnly = False
			txtDecWordOutputMcpplus.BackColor = System.Drawing.Color.White
			txtHexWordOutputMcpplus.ReadOnly = False
			txtHexWordOutputMcpplus.BackColor = System.Drawing.Color.White
			UpdateResultOutputMcpplus(Val(txtDecWordOutputMcpplus.Text))
			txtVirtualMcpplus.ReadOnly = True
			txtVirtualMcpplus.BackColor = System.Drawing.Color.Yellow
			txtDecWordVirtualMcpplus.ReadOnly = False
			txtDecWordVirtualMcpplus.BackColor = System.Drawing.Color.White
			txtHexWordVirtualMcpplus.ReadOnly = False
			txtHexWordVirtualMcpplus.BackColor = System.Drawing.Color.White
			' In word mode the bit number is an input alongside the word.
			txtBitVirtualMcpplus.ReadOnly = False
			txtBitVirtualMcpplus.BackColor = System.Drawing.Color.White
			' The first argument is 0 because the virtual address text is not the source here; the
			' word and bit boxes together give the input.
			UpdateResultVirtualMcpplus(0, Val(txtDecWordVirtualMcpplus.Text), Val(txtBitVirtualMcpplus.Text))
			txtCounterMcpplus.ReadOnly = True
			txtCounterMcpplus.BackColor = System.Drawing.Color.Yellow
			txtDecWordCounterMcpplus.ReadOnly = False
			txtDecWordCounterMcpplus.BackColor = System.Drawing.Color.White
			txtHexWordCounterMcpplus.ReadOnly = False
			txtHexWordCounterMcpplus.BackColor = System.Drawing.Color.White
			UpdateResultCounterMcpplus(Val(txtDecWordCounterMcpplus.Text))
		Else
			' Set menu item: the address boxes are typed into, and the word and hex boxes only
			' show results.
			txtInputMcpplus.ReadOnly = False
			txtInputMcpplus.BackColor = System.Drawing.Color.White
			txtDecWordInputMcpplus.ReadOnly = True
			txtDecWordInputMcpplus.BackColor = System.Drawing.Color.Yellow
			txtHexWordInputMcpplus.ReadOnly = True
			txtHexWordInputMcpplus.BackColor = System.Drawing.Color.Cyan
			UpdateResultInputMcpplus(Val(txtInputMcpplus.Text))
			txtAnalogInputMcpplus.ReadOnly = False
			txtAnalogInputMcpplus.BackColor = System.Drawing.Color.White
			txtChannelAnalogInputMcpplus.ReadOnly = False
			txtChannelAnalogInputMcpplus.BackColor = System.Drawing.Color.White
			txtDecWordAnalogInputMcpplus.ReadOnly = True
			txtDecWordAnalogInputMcpplus.BackColor = System.Drawing.Color.Yellow
			txtHexWordAnalogInputMcpplus.ReadOnly = True
			txtHexWordAnalogInputMcpplus.BackColor = System.Drawing.Color.Cyan
			' The channel box is editable in this mode, so its value is passed with the analog
			' address.
			UpdateResultAnalogInputMcpplus(Val(txtAnalogInputMcpplus.Text), Val(txtChannelAnalogInputMcpplus.Text))
			txtCounterInputMcpplus.ReadOnly = False
			txtCounterInputMcpplus.BackColor = System.Drawing.Color.White
			txtChannelCounterInputMcpplus.ReadOnly = False
			txtChannelCounterInputMcpplus.BackColor = System.Drawing.Color.White
			txtDecWordCounterInputMcpplus.ReadOnly = True
			txtDecWordCounterInputMcpplus.BackColor = System.Drawing.Color.Yellow
			txtHexWordCounterInputMcpplus.ReadOnly = True
			txtHexWordCounterInputMcpplus.BackColor = System.Drawing.Color.Cyan
			' The counter-input channel is read from its box, as for the analog row above.
			UpdateResultCounterInputMcpplus(Val(txtCounterInputMcpplus.Text), Val(txtChannelCounterInputMcpplus.Text))
			txtOutputMcpplus.ReadOnly = False
			txtOutputMcpplus.BackColor = System.Drawing.Color.White
			txtDecWordOutputMcpplus.ReadOnly = True
			txtDecWordOutputMcpplus.BackColor = System.Drawing.Color.Yellow
			txtHexWordOutputMcpplus.ReadOnly = True
			txtHexWordOutputMcpplus.BackColor = System.Drawing.Color.Cyan
			UpdateResultOutputMcpplus(Val(txtOutputMcpplus.Text))
			txtVirtualMcpplus.ReadOnly = False
			txtVirtualMcpplus.BackColor = System.Drawing.Color.White
			txtDecWordVirtualMcpplus.ReadOnly = True
			txtDecWordVirtualMcpplus.BackColor = System.Drawing.Color.Yellow
			txtHexWordVirtualMcpplus.ReadOnly = True
			txtHexWordVirtualMcpplus.BackColor = System.Drawing.Color.Cyan
			' The bit becomes an output here, computed from the virtual address.
			txtBitVirtualMcpplus.ReadOnly = True
			txtBitVirtualMcpplus.BackColor = System.Drawing.Color.Yellow
			' Only the virtual address text is passed; word and bit are 0 because they are results
			' in this mode.
			UpdateResultVirtualMcpplus(Val(txtVirtualMcpplus.Text), 0, 0)
			txtCounterMcpplus.ReadOnly = False
			txtCounterMcpplus.BackColor = System.Drawing.Color.White
			txtDecWordCounterMcpplus.ReadOnly = True
			txtDecWordCounterMcpplus.BackColor = System.Drawing.Color.Yellow
			txtHexWordCounterMcpplus.ReadOnly = True
			txtHexWordCounterMcpplus.BackColor = System.Drawing.Color.Cyan
			UpdateResultCounterMcpplus(Val(txtCounterMcpplus.Text))
		End If
	End Sub
	''' <summary>
	''' Same mode swap as SetMcpplusTables for the DfCp rows, which include a Register row and have
	''' no channel boxes.
	''' </summary>
	Private Sub SetDfcpTables()
		If Not smnuFinderWord.Checked Then
			txtInputDfcp.ReadOnly = True
			txtInputDfcp.BackColor = System.Drawing.Color.Yellow
			txtDecWordInputDfcp.ReadOnly = False
			txtDecWordInputDfcp.BackColor = System.Drawing.Color.White
			txtHexWordInputDfcp.ReadOnly = False
			txtHexWordInputDfcp.BackColor = System.Drawing.Color.White
			UpdateResultInputDfcp(Val(txtDecWordInputDfcp.Text))
			txtOutputDfcp.ReadOnly = True
			txtOutputDfcp.BackColor = System.Drawing.Color.Yellow
			txtDecWordOutputDfcp.ReadOnly = False
			txtDecWordOutputDfcp.BackColor = System.Drawing.Color.White
			txtHexWordOutputDfcp.ReadOnly = False
			txtHexWordOutputDfcp.BackColor = System.Drawing.Color.White
			UpdateResultOutputDfcp(Val(txtDecWordOutputDfcp.Text))
			txtVirtualDfcp.ReadOnly = True
			txtVirtualDfcp.BackColor = System.Drawing.Color.Yellow
			txtDecWordVirtualDfcp.ReadOnly = False
			txtDecWordVirtualDfcp.BackColor = System.Drawing.Color.White
			txtHexWordVirtualDfcp.ReadOnly = False
			txtHexWordVirtualDfcp.BackColor = System.Drawing.Color.White
			txtBitVirtualDfcp.ReadOnly = False
			txtBitVirtualDfcp.BackColor = System.Drawing.Color.White
			' As in the McpPlus virtual row, 0 stands in for the address while word and bit drive
			' the result.
			UpdateResultVirtualDfcp(0, Val(txtDecWordVirtualDfcp.Text), Val(txtBitVirtualDfcp.Text))
			txtRegisterDfcp.ReadOnly = True
			txtRegisterDfcp.BackColor = System.Drawing.Color.Yellow
			txtDecWordRegisterDfcp.ReadOnly = False
			txtDecWordRegisterDfcp.BackColor = System.Drawing.Color.White
			txtHexWordRegisterDfcp.ReadOnly = False
			txtHexWordRegisterDfcp.BackColor = System.Drawing.Color.White
			UpdateResultRegisterDfcp(Val(txtDecWordRegisterDfcp.Text))
			txtCounterDfcp.ReadOnly = True
			txtCounterDfcp.BackColor = System.Drawing.Color.Yellow
			txtDecWordCounterDfcp.ReadOnly = False
			txtDecWordCounterDfcp.BackColor = System.Drawing.Color.White
			txtHexWordCounterDfcp.ReadOnly = False
			txtHexWordCounterDfcp.BackColor = System.Drawing.Color.White
			UpdateResultCounterDfcp(Val(txtDecWordCounterDfcp.Text))
		Else
			txtInputDfcp.ReadOnly = False
			txtInputDfcp.BackColor = System.Drawing.Color.White
			txtDecWordInputDfcp.ReadOnly = True
			txtDecWordInputDfcp.BackColor = System.Drawing.Color.Yellow
			txtHexWordInputDfcp.ReadOnly = True
			txtHexWordInputDfcp.BackColor = System.Drawing.Color.Cyan
			UpdateResultInputDfcp(Val(txtInputDfcp.Text))
			txtOutputDfcp.ReadOnly = False
			txtOutputDfcp.BackColor = System.Drawing.Color.White
			txtDecWordOutputDfcp.ReadOnly = True
			txtDecWordOutputDfcp.BackColor = System.Drawing.Color.Yellow
			txtHexWordOutputDfcp.ReadOnly = True
			txtHexWordOutputDfcp.BackColor = System.Drawing.Color.Cyan
			UpdateResultOutputDfcp(Val(txtOutputDfcp.Text))
			txtVirtualDfcp.ReadOnly = False
			txtVirtualDfcp.BackColor = System.Drawing.Color.White
			txtDecWordVirtualDfcp.ReadOnly = True
			txtDecWordVirtualDfcp.BackColor = System.Drawing.Color.Yellow
			txtHexWordVirtualDfcp.ReadOnly = True
			txtHexWordVirtualDfcp.BackColor = System.Drawing.Color.Cyan
			txtBitVirtualDfcp.ReadOnly = True
			txtBitVirtualDfcp.BackColor = System.Drawing.Color.Yellow
			' Word and bit are results here, so only the virtual address text is passed.
			UpdateResultVirtualDfcp(Val(txtVirtualDfcp.Text), 0, 0)
			txtRegisterDfcp.ReadOnly = False
			txtRegisterDfcp.BackColor = System.Drawing.Color.White
			txtDecWordRegisterDfcp.ReadOnly = True
			txtDecWordRegisterDfcp.BackColor = System.Drawing.Color.Yellow
			txtHexWordRegisterDfcp.ReadOnly = True
			txtHexWordRegisterDfcp.BackColor = System.Drawing.Color.Cyan
			UpdateResultRegisterDfcp(Val(txtRegisterDfcp.Text))
			txtCounterDfcp.ReadOnly = False
			txtCounterDfcp.BackColor = System.Drawing.Color.White
			txtDecWordCounterDfcp.ReadOnly = True
			txtDecWordCounterDfcp.BackColor = System.Drawing.Color.Yellow
			txtHexWordCounterDfcp.ReadOnly = True
			txtHexWordCounterDfcp.BackColor = System.Drawing.Color.Cyan
			UpdateResultCounterDfcp(Val(txtCounterDfcp.Text))
		End If
	End Sub
	''' <summary>
	''' DfTs has only Input and Output rows; the swap otherwise matches the other two routines.
	''' </summary>
	Private Sub SetDftsTables()
		If Not smnuFinderWord.Checked Then
			txtInputDfts.ReadOnly = True
			txtInputDfts.BackColor = System.Drawing.Color.Yellow
			txtDecWordInputDfts.ReadOnly = False
			txtDecWordInputDfts.BackColor = System.Drawing.Color.White
			txtHexWordInputDfts.ReadOnly = False
			txtHexWordInputDfts.BackColor = System.Drawing.Color.White
			UpdateResultInputDfts(Val(txtDecWordInputDfts.Text))
			txtOutputDfts.ReadOnly = True
			txtOutputDfts.BackColor = System.Drawing.Color.Yellow
			txtDecWordOutputDfts.ReadOnly = False
			txtDecWordOutputDfts.BackColor = System.Drawing.Color.White
			txtHexWordOutputDfts.ReadOnly = False
			txtHexWordOutputDfts.BackColor = System.Drawing.Color.White
			UpdateResultOutputDfts(Val(txtDecWordOutputDfts.Text))
		Else
			txtInputDfts.ReadOnly = False
			txtInputDfts.BackColor = System.Drawing.Color.White
			txtDecWordInputDfts.ReadOnly = True
			txtDecWordInputDfts.BackColor = System.Drawing.Color.Yellow
			txtHexWordInputDfts.ReadOnly = True
			txtHexWordInputDfts.BackColor = System.Drawing.Color.Cyan
			UpdateResultInputDfts(Val(txtInputDfts.Text))
			txtOutputDfts.ReadOnly = False
			txtOutputDfts.BackColor = System.Drawing.Color.White
			txtDecWordOutputDfts.ReadOnly = True
			txtDecWordOutputDfts.BackColor = System.Drawing.Color.Yellow
			txtHexWordOutputDfts.ReadOnly = True
			txtHexWordOutputDfts.BackColor = System.Drawing.Color.Cyan
			UpdateResultOutputDfts(Val(txtOutputDfts.Text))
		End If
	End Sub
#End Region
#Region "Event handlers tables McpXt"
#Region "Input Mcp"
	''' <summary>
	''' Selecting all text on focus lets a new number replace the old one in a single entry.
	''' </summary>
	Private Sub txtDecWordInputMcpxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordInputMcpxt.Enter
		txtDecWordInputMcpxt.SelectAll()
	End Sub
	''' <summary>
	''' Setting Handled discards the key, so only characters InputDigit accepts reach the box.
	''' </summary>
	Private Sub txtDecWordInputMcpxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordInputMcpxt.KeyPress
		If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
	End Sub
	Private Sub txtDecWordInputMcpxt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordInputMcpxt.LostFocus
		' Passing the text through Val and CInt leaves a plain integer: "0300" becomes "300". This
		' assignment re-raises TextChanged.
		txtDecWordInputMcpxt.Text = CStr(CInt(Val(txtDecWordInputMcpxt.Text)))
		' The value is left-padded with zeros and the last four hex digits kept: 300 gives "12C",
		' shown as "012C".
		txtHexWordInputMcpxt.Text = VB.Right("0000" & Hex(txtDecWordInputMcpxt.Text), 4)
	End Sub
	''' <summary>
	''' A click would otherwise drop the selection made on Enter, so it is selected again here.
	''' </summary>
	Private Sub txtDecWordInputMcpxt_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordInputMcpxt.MouseDown
		txtDecWordInputMcpxt.SelectAll()
	End Sub
	''' <summary>
	''' Clamping and recalculation only happen in word mode; with the menu item set, this box is a
	''' read-only result and is left as written.
	''' </summary>
	Private Sub txtDecWordInputMcpxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordInputMcpxt.TextChanged
		If Not smnuFinderWord.Checked Then
			If Val(txtDecWordInputMcpxt.Text) < MCPXT_MINWORDIN Then
				' Assigning Text re-raises TextChanged, so the nested call re-checks the clamped
				' value before this call goes on with the same text.
				txtDecWordInputMcpxt.Text = MCPXT_MINWORDIN
			End If
			' Words 128, 256 and 384 are never kept; each is moved to the next number, so entering
			' 256 leaves 257. These checks come before the upper clamp, which runs last.
			If Val(txtDecWordInputMcpxt.Text) = 128 Then
				txtDecWordInputMcpxt.Text = 129
			End If
			If Val(txtDecWordInputMcpxt.Text) = 256 Then
				txtDecWordInputMcpxt.Text = 257
			End If
			If Val(txtDecWordInputMcpxt.Text) = 384 Then
				txtDecWordInputMcpxt.Text = 385
			End If
			If Val(txtDecWordInputMcpxt.Text) > MCPXT_MAXWORDIN Then
				txtDecWordInputMcpxt.Text = MCPXT_MAXWORDIN
			End If
			' The second argument is always 0 from this box.
			UpdateResultInputMcpxt(Val(txtDecWordInputMcpxt.Text), 0)
		End If
	End Sub
#End Region
#Region "Output Mcp"
	Private Sub txtDecWordOutputMcpxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordOutputMcpxt.Enter
		txtDecWordOutputMcpxt.SelectAll()
	End Sub
	Private Sub txtDecWordOutputMcpxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordOutputMcpxt.KeyPress
		If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
	End Sub
	Private Sub txtDecWordOutputMcpxt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordOutputMcpxt.LostFocus
		' On leaving, the lower bound is MCPXT_MINWORDOUT, while TextChanged only holds the value
		' at 1 or more.
		If Val(txtDecWordOutputMcpxt.Text) < MCPXT_MINWORDOUT Then
			txtDecWordOutputMcpxt.Text = MCPXT_MINWORDOUT
		End If
		' The hex box is refreshed only on leaving, e.g. 641 gives "281".
		txtHexWordOutputMcpxt.Text = VB.Right("0000" & Hex(Val(txtDecWordOutputMcpxt.Text)), 4)
	End Sub
	Private Sub txtDecWordOutputMcpxt_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordOutputMcpxt.MouseDown
		txtDecWordOutputMcpxt.SelectAll()
	End Sub
	Private Sub txtDecWordOutputMcpxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordOutputMcpxt.TextChanged
		If Not smnuFinderWord.Checked Then
			' Only active in word mode, like the input box; the floor here is the literal 1.
			If Val(txtDecWordOutputMcpxt.Text) < 1 Then
				txtDecWordOutputMcpxt.Text = 1
			End If
			' Words 640, 768 and 896 are skipped the same way as the input gaps, e.g. 768 becomes
			' 769.
			If Val(txtDecWordOutputMcpxt.Text) = 640 Then
				txtDecWordOutputMcpxt.Text = 641
			End If
			If Val(txtDecWordOutputMcpxt.Text) = 768 Then
				txtDecWordOutputMcpxt.Text = 769
			End If
			If Val(txtDecWordOutputMcpxt.Text) = 896 Then
				txtDecWordOutputMcpxt.Text = 897
			End If
			If Val(txtDecWordOutputMcpxt.Text) > MCPXT_MAXWORDOUT Then
				txtDecWordOutputMcpxt.Text = MCPXT_MAXWORDOUT
			End If
			' The second argument is always 0 from this box.
			UpdateResultOutputMcpxt(Val(txtDecWordOutputMcpxt.Text), 0)
		End If
	End Sub
#End Region
#Region "Virtual Mcp"
	Private Sub txtDecWordVirtualMcpxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordVirtualMcpxt.Enter
		txtDecWordVirtualMcpxt.SelectAll()
	End Sub
	Private Sub txtDecWordVirtualMcpxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordVirtualMcpxt.KeyPress
		If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
	End Sub
	Private Sub txtDecWordVirtualMcpxt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordVirtualMcpxt.LostFocus
		' Only the lower bound MCPXT_MINWORDV is re-applied on leaving; the upper bound is
		' enforced while typing.
		If Val(txtDecWordVirtualMcpxt.Text) < MCPXT_MINWORDV Then
			txtDecWordVirtualMcpxt.Text = MCPXT_MINWORDV
		End If
	End Sub
	Private Sub txtDecWordVirtualMcpxt_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordVirtualMcpxt.MouseDown
		txtDecWordVirtualMcpxt.SelectAll()
	End Sub
	Private Sub txtDecWordVirtualMcpxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordVirtualMcpxt.TextChanged
		' Clamping and the hex display run in both modes; only the recalculation depends on the
		' menu item.
		If Val(txtDecWordVirtualMcpxt.Text) < 1 Then
			txtDecWordVirtualMcpxt.Text = 1
		End If
		If Val(txtDecWordVirtualMcpxt.Text) > MCPXT_MAXWORDV Then
			txtDecWordVirtualMcpxt.Text = MCPXT_MAXWORDV
		End If
		' The hex box follows every change, e.g. 4096 gives "1000".
		txtHexWordVirtualMcpxt.Text = VB.Right("0000" & Hex(Val(txtDecWordVirtualMcpxt.Text)), 4)
		' TextChanged can fire while the form is still being built; the handle check holds off
		' recalculation until the window exists.
		If Me.IsHandleCreated Then
			If Not smnuFinderWord.Checked Then
				' The address argument is 0 because word and bit are the inputs in this mode.
				UpdateResultVirtualMcpxt(0, Val(txtDecWordVirtualMcpxt.Text), Val(txtBitVirtualMcpxt.Text))
			End If
		End If
	End Sub
	Private Sub txtBitVirtualMcpxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBitVirtualMcpxt.Enter
		txtBitVirtualMcpxt.SelectAll()
	End Sub
	Private Sub txtBitVirtualMcpxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBitVirtualMcpxt.KeyPress
		' Only characters InputDigit accepts reach the bit box.
		If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
	End Sub
	Private Sub txtBitVirtualMcpxt_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtBitVirtualMcpxt.MouseDown
		txtBitVirtualMcpxt.SelectAll()
	End Sub
	Private Sub txtBitVirtualMcpxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBitVirtualMcpxt.TextChanged
		' Bit numbers are held to 0..15, the sixteen positions of a four-hex-digit word; e.g. 20
		' becomes 15 and any text Val reads as 0 or less becomes 0.
		If Val(txtBitVirtualMcpxt.Text) <= 0 Then
			txtBitVirtualMcpxt.Text = 0
		End If
		If Val(txtBitVirtualMcpxt.Text) > 15 Then
			txtBitVirtualMcpxt.Text = 15
		End If
		' The same handle and menu checks as the word box apply.
		If Me.IsHandleCreated Then
			If Not smnuFinderWord.Checked Then
				' Word and bit boxes call the same update, so a change in either refreshes the
				' result.
				UpdateResultVirtualMcpxt(0, Val(txtDecWordVirtualMcpxt.Text), Val(txtBitVirtualMcpxt.Text))
			End If
		End If
	End Sub
#End Region
#Region "Register Mcp"
	Private Sub txtDecWordRegisterMcpxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordRegisterMcpxt.Enter
		txtDecWordRegisterMcpxt.SelectAll()
	End Sub
	Private Sub txtDecWordRegisterMcpxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordRegisterMcpxt.KeyPress
		If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
	End Sub
	Private Sub txtDecWordRegisterMcpxt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordRegisterMcpxt.LostFocus
		' Leaving the box re-applies MCPXT_MINWORDR; while typing, the floor is 1.
		If Val(txtDecWordRegisterMcpxt.Text) < MCPXT_MINWORDR Then
			txtDecWordRegisterMcpxt.Text = MCPXT_MINWORDR
		End If
	End Sub
	Private Sub txtDecWordRegisterMcpxt_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordRegisterMcpxt.MouseDown
		txtDecWordRegisterMcpxt.SelectAll()
	End Sub
	Private Sub txtDecWordRegisterMcpxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordRegisterMcpxt.TextChanged
		' Register numbers are clamped to 1..MCPXT_MAXWORDR on every change, in both modes.
		If Val(txtDecWordRegisterMcpxt.Text) < 1 Then
			txtDecWordRegisterMcpxt.Text = 1
		End If
		If Val(txtDecWordRegisterMcpxt.Text) > MCPXT_MAXWORDR Then
			txtDecWordRegisterMcpxt.Text = MCPXT_MAXWORDR
		End If
		' Hex display follows each change, e.g. 255 gives "00FF".
		txtHexWordRegisterMcpxt.Text = VB.Right("0000" & Hex(Val(txtDecWordRegisterMcpxt.Text)), 4)
		' Recalculation waits for the window handle and runs only in word mode.
		If Me.IsHandleCreated Then
			If Not smnuFinderWord.Checked Then
				UpdateResultRegisterMcpxt(Val(txtDecWordRegisterMcpxt.Text))
			End If
		End If
	End Sub
#End Region
#Region "Counter Mcp"
	Private Sub txtDecWordCounterMcpxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordCounterMcpxt.Enter
		txtDecWordCounterMcpxt.SelectAll()
	End Sub
	Private Sub txtDecWordCounterMcpxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordCounterMcpxt.KeyPress
		If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
	End Sub
	Private Sub txtDecWordCounterMcpxt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordCounterMcpxt.LostFocus
		' Leaving the box re-applies MCPXT_MINWORDC; while typing, the floor is 1.
		If Val(txtDecWordCounterMcpxt.Text) < MCPXT_MINWORDC Then
			txtDecWordCounterMcpxt.Text = MCPXT_MINWORDC
		End If
	End Sub
	Private Sub txtDecWordCounterMcpxt_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordCounterMcpxt.MouseDown
		txtDecWordCounterMcpxt.SelectAll()
	End Sub
	Private Sub txtDecWordCounterMcpxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordCounterMcpxt.TextChanged
		' Counter numbers are clamped to 1..MCPXT_MAXWORDC on every change, in both modes.
		If Val(txtDecWordCounterMcpxt.Text) < 1 Then
			txtDecWordCounterMcpxt.Text = 1
		End If
		If Val(txtDecWordCounterMcpxt.Text) > MCPXT_MAXWORDC Then
			txtDecWordCounterMcpxt.Text = MCPXT_MAXWORDC
		End If
		' Hex display follows each change, e.g. 10 gives "000A".
		txtHexWordCounterMcpxt.Text = VB.Right("0000" & Hex(Val(txtDecWordCounterMcpxt.Text)), 4)
		' Recalculation waits for the window handle and runs only in word mode.
		If Me.IsHandleCreated Then
			If Not smnuFinderWord.Checked Then
				UpdateResultCounterMcpxt(Val(txtDecWordCounterMcpxt.Text))
			End If
		End If
	End Sub
#End Region
#Region "Input Mcp"
	''' <summary>
	''' Lets a new hex entry replace the old one in a single entry.
	''' </summary>
	Private Sub txtHexWordInputMcpxt_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordInputMcpxt.Enter
		txtHexWordInputMcpxt.SelectAll()
	End Sub
	Private Sub txtHexWordInputMcpxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordInputMcpxt.KeyPress
		' Only characters InputHexDigit accepts reach the hex box.
		If Not InputHexDigit(Asc(e.KeyChar)) Then e.Handled = True
	End Sub
	Private Sub txtHexWordInputMcpxt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordInputMcpxt.LostFocus
		' The "&" suffix makes Val read the hex text as a Long, so "FFFF" is 65535 rather than -1
		' when compared with the minimum.
		If Val("&H" & txtHexWordInputMcpxt.Text & "&") < MCPXT_MINWORDIN Then
			' Below the minimum, the box is reset to hex 0001.
			txtHexWordInputMcpxt.Text = "0001"
		End If
		' Writing the decimal box hands control to its TextChanged handler, which clamps, skips
		' the gap words and recalculates in word mode. This box is rewritten only when the decimal
		' box later loses focus.
		txtDecWordInputMcpxt.Text = Val("&H" & txtHexWordInputMcpxt.Text & "&")
	End Sub
	Private Sub txtHexWordInputMcpxt_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordInputMcpxt.MouseDown
		txtHexWordInputMcpxt.SelectAll()
	End Sub
#End Region

#End Region
End Class
