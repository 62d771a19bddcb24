' Keeps the word-address text boxes of frmWordFinder in range and feeds their values to the
' UpdateResult routines: hex boxes for Mcpxt, and paired decimal and hex boxes for Mcpplus. Each
' box selects its whole text on Enter and MouseDown and filters keys through InputHexDigit or
' InputDigit. TextChanged clamps the value to an upper bound (and, on Mcpplus decimal boxes, to a
' floor of 1), then calls the matching UpdateResult routine. LostFocus raises values below a
' minimum and, for most boxes, writes the value into the paired box. Writing Text raises
' TextChanged at once, so every rewrite re-enters its handler and mirroring into a paired box runs
' that box's update too; most handlers do nothing while smnuFinderWord is checked.
Option Strict Off
Option Explicit On

Partial Public Class frmWordFinder
	Inherits System.Windows.Forms.Form
	
	'Textbox Hex Words
	'-----------------------------------------------------------------------------
	
	'PLC Mcpxt
	Private Sub txtHexWordInputMcpxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordInputMcpxt.TextChanged
		' While smnuFinderWord is checked this handler does nothing at all, neither clamping nor
		' updating, so the box can hold any hex text in that mode.
		If Not smnuFinderWord.Checked Then
			' The trailing & is the Long type suffix, so Val reads the hex as a positive Long;
			' without it, text such as FFFF would come back as -1. Each check re-reads the box, so
			' later checks see any rewrite made by an earlier one.
			If Val("&H" & txtHexWordInputMcpxt.Text & "&") = 128 Then
				' 128 (hex 80) becomes 0081 (129); likewise 256 and 384 below become 257 and 385,
				' so these exact multiples of 128 are never passed on. Writing Text re-enters this
				' handler first, which calls UpdateResultInputMcpxt with 129, and this run then
				' calls it again with the same value.
				txtHexWordInputMcpxt.Text = "0081"
			End If
			If Val("&H" & txtHexWordInputMcpxt.Text & "&") = 256 Then
				txtHexWordInputMcpxt.Text = "0101"
			End If
			If Val("&H" & txtHexWordInputMcpxt.Text & "&") = 384 Then
				txtHexWordInputMcpxt.Text = "0181"
			End If
			' Anything above MCPXT_MAXWORDIN is replaced by 01FF, which is 511.
			If Val("&H" & txtHexWordInputMcpxt.Text & "&") > MCPXT_MAXWORDIN Then
				txtHexWordInputMcpxt.Text = "01FF"
			End If
			' The second argument is always 0 from this box.
			Call UpdateResultInputMcpxt(Val("&H" & txtHexWordInputMcpxt.Text & "&"), 0)
		End If
	End Sub
	
	''' <summary>
	''' Selecting on Enter and on MouseDown means that a tab or click followed by typing replaces
	''' the whole address rather than inserting into it.
	''' </summary>
	Private Sub txtHexWordOutputMcpxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordOutputMcpxt.Enter
		txtHexWordOutputMcpxt.SelectAll()
	End Sub
	
	Private Sub txtHexWordOutputMcpxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordOutputMcpxt.KeyPress
		' Only a key that InputHexDigit rejects is marked handled, and a handled KeyPress never
		' reaches the box, so only accepted characters get typed.
		If InputHexDigit(Asc(e.KeyChar)) Then
		Else
			e.Handled = True
		End If
	End Sub
	
	Private Sub txtHexWordOutputMcpxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordOutputMcpxt.LostFocus
		' Below MCPXT_MINWORDOUT the box is reset to 0201 (513) only when focus leaves, so partial
		' entries are left alone while typing. The decimal box then gets the value as decimal text
		' through implicit conversion: 0201 shows as 513.
		If Val("&H" & txtHexWordOutputMcpxt.Text & "&") < MCPXT_MINWORDOUT Then txtHexWordOutputMcpxt.Text = "0201"
		txtDecWordOutputMcpxt.Text = Val("&H" & txtHexWordOutputMcpxt.Text & "&")
	End Sub
	
	Private Sub txtHexWordOutputMcpxt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordOutputMcpxt.MouseDown
		txtHexWordOutputMcpxt.SelectAll()
	End Sub
	
	Private Sub txtHexWordOutputMcpxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordOutputMcpxt.TextChanged
		If Not smnuFinderWord.Checked Then
			' 640, 768 and 896 (hex 280, 300, 380) become 641, 769 and 897, the same skip of
			' multiples of 128 as the input box. Each rewrite re-enters this handler, so the
			' update runs twice.
			If Val("&H" & txtHexWordOutputMcpxt.Text & "&") = 640 Then
				txtHexWordOutputMcpxt.Text = "0281"
			End If
			If Val("&H" & txtHexWordOutputMcpxt.Text & "&") = 768 Then
				txtHexWordOutputMcpxt.Text = "0301"
			End If
			If Val("&H" & txtHexWordOutputMcpxt.Text & "&") = 896 Then
				txtHexWordOutputMcpxt.Text = "0381"
			End If
			' Over MCPXT_MAXWORDOUT the box becomes 03FF, which is 1023.
			If Val("&H" & txtHexWordOutputMcpxt.Text & "&") > MCPXT_MAXWORDOUT Then
				txtHexWordOutputMcpxt.Text = "03FF"
			End If
			Call UpdateResultOutputMcpxt(Val("&H" & txtHexWordOutputMcpxt.Text & "&"), 0)
		End If
	End Sub
	
	Private Sub txtHexWordVirtualMcpxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordVirtualMcpxt.Enter
		txtHexWordVirtualMcpxt.SelectAll()
	End Sub
	
	Private Sub txtHexWordVirtualMcpxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordVirtualMcpxt.KeyPress
		If InputHexDigit(Asc(e.KeyChar)) Then
		Else
			e.Handled = True
		End If
	End Sub
	
	Private Sub txtHexWordVirtualMcpxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordVirtualMcpxt.LostFocus
		' The virtual word floor, 0481 (1153), is applied on focus loss before the decimal mirror
		' is written.
		If Val("&H" & txtHexWordVirtualMcpxt.Text & "&") < MCPXT_MINWORDV Then txtHexWordVirtualMcpxt.Text = "0481"
		txtDecWordVirtualMcpxt.Text = Val("&H" & txtHexWordVirtualMcpxt.Text & "&")
	End Sub
	
	Private Sub txtHexWordVirtualMcpxt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordVirtualMcpxt.MouseDown
		txtHexWordVirtualMcpxt.SelectAll()
	End Sub
	
	Private Sub txtHexWordVirtualMcpxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordVirtualMcpxt.TextChanged
		If Not smnuFinderWord.Checked Then
			' Only an upper clamp to 04FF (1279) runs while typing; this box has no
			' multiple-of-128 skip.
			If Val("&H" & txtHexWordVirtualMcpxt.Text & "&") > MCPXT_MAXWORDV Then
				txtHexWordVirtualMcpxt.Text = "04FF"
			End If
			' The bit box is read as decimal, and this handler always passes 0 as the first
			' argument.
			Call UpdateResultVirtualMcpxt(0, Val("&H" & txtHexWordVirtualMcpxt.Text & "&"), Val(txtBitVirtualMcpxt.Text))
		End If
	End Sub
	
	Private Sub txtHexWordRegisterMcpxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordRegisterMcpxt.Enter
		txtHexWordRegisterMcpxt.SelectAll()
	End Sub
	
	Private Sub txtHexWordRegisterMcpxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordRegisterMcpxt.KeyPress
		If InputHexDigit(Asc(e.KeyChar)) Then
		Else
			e.Handled = True
		End If
	End Sub
	
	Private Sub txtHexWordRegisterMcpxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordRegisterMcpxt.LostFocus
		' Register floor on focus loss is 0800 (2048), after which the decimal box shows the
		' value.
		If Val("&H" & txtHexWordRegisterMcpxt.Text & "&") < MCPXT_MINWORDR Then txtHexWordRegisterMcpxt.Text = "0800"
		txtDecWordRegisterMcpxt.Text = Val("&H" & txtHexWordRegisterMcpxt.Text & "&")
	End Sub
	
	Private Sub txtHexWordRegisterMcpxt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordRegisterMcpxt.MouseDown
		txtHexWordRegisterMcpxt.SelectAll()
	End Sub
	
	Private Sub txtHexWordRegisterMcpxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordRegisterMcpxt.TextChanged
		If Not smnuFinderWord.Checked Then
			' The register ceiling is 0BFF (3071). UpdateResultRegisterMcpxt takes only the word,
			' with no second argument.
			If Val("&H" & txtHexWordRegisterMcpxt.Text & "&") > MCPXT_MAXWORDR Then
				txtHexWordRegisterMcpxt.Text = "0BFF"
			End If
			Call UpdateResultRegisterMcpxt(Val("&H" & txtHexWordRegisterMcpxt.Text & "&"))
		End If
	End Sub
	
	Private Sub txtHexWordCounterMcpxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordCounterMcpxt.Enter
		txtHexWordCounterMcpxt.SelectAll()
	End Sub
	
	Private Sub txtHexWordCounterMcpxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordCounterMcpxt.KeyPress
		If InputHexDigit(Asc(e.KeyChar)) Then
		Else
			e.Handled = True
		End If
	End Sub
	
	Private Sub txtHexWordCounterMcpxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordCounterMcpxt.LostFocus
		' Counter floor on focus loss is 0C00 (3072).
		If Val("&H" & txtHexWordCounterMcpxt.Text & "&") < MCPXT_MINWORDC Then txtHexWordCounterMcpxt.Text = "0C00"
		txtDecWordCounterMcpxt.Text = Val("&H" & txtHexWordCounterMcpxt.Text & "&")
	End Sub
	
	Private Sub txtHexWordCounterMcpxt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordCounterMcpxt.MouseDown
		txtHexWordCounterMcpxt.SelectAll()
	End Sub
	
	Private Sub txtHexWordCounterMcpxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordCounterMcpxt.TextChanged
		If Not smnuFinderWord.Checked Then
			' Counter ceiling text is 0FFF (4095); as with the register box, the update takes the
			' word alone.
			If Val("&H" & txtHexWordCounterMcpxt.Text & "&") > MCPXT_MAXWORDC Then
				txtHexWordCounterMcpxt.Text = "0FFF"
			End If
			Call UpdateResultCounterMcpxt(Val("&H" & txtHexWordCounterMcpxt.Text & "&"))
		End If
	End Sub
	
	' PLUS
	
	'Textbox DEC
	Private Sub txtDecWordInputMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordInputMcpplus.Enter
		' Decimal boxes for Mcpplus follow the same select-all on Enter and MouseDown as the hex
		' boxes.
		txtDecWordInputMcpplus.SelectAll()
	End Sub
	
	Private Sub txtDecWordInputMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordInputMcpplus.KeyPress
		' InputDigit filters decimal keys here, where the hex boxes use InputHexDigit.
		If InputDigit(Asc(e.KeyChar)) Then
		Else
			e.Handled = True
		End If
	End Sub
	
	Private Sub txtDecWordInputMcpplus_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordInputMcpplus.LostFocus
		' The value is raised to MCPPLUS_MINWORDIN only on focus loss; the floor applied while
		' typing, in TextChanged, is 1 and not this constant.
		If Val(txtDecWordInputMcpplus.Text) < MCPPLUS_MINWORDIN Then txtDecWordInputMcpplus.Text = MCPPLUS_MINWORDIN
		' CInt(Val(...)) rewrites the text as a plain integer before the hex conversion: 007
		' becomes 7.
		txtDecWordInputMcpplus.Text = CInt(Val(txtDecWordInputMcpplus.Text))
		' Right with four leading zeros pads the hex to exactly four digits: 300 gives Hex 12C,
		' then 000012C, then 012C. Setting the hex box raises its TextChanged, which calls
		' UpdateResultInputMcpplus again with the same value.
		txtHexWordInputMcpplus.Text = Microsoft.VisualBasic.Right("0000" & Hex(txtDecWordInputMcpplus.Text), 4)
	End Sub
	
	Private Sub txtDecWordInputMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordInputMcpplus.MouseDown
		txtDecWordInputMcpplus.SelectAll()
	End Sub
	
	Private Sub txtDecWordInputMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordInputMcpplus.TextChanged
		If Not smnuFinderWord.Checked Then
			' Val of empty text is 0, so clearing the box turns it straight into 1. Each rewrite
			' re-enters this handler before the update line runs.
			If Val(txtDecWordInputMcpplus.Text) < 1 Then txtDecWordInputMcpplus.Text = 1
			If Val(txtDecWordInputMcpplus.Text) > MCPPLUS_MAXWORDIN Then txtDecWordInputMcpplus.Text = MCPPLUS_MAXWORDIN
			' Val returns a Double, so CInt turns it into an integer here, while the hex handler
			' passes Val's result directly.
			Call UpdateResultInputMcpplus(CInt(Val(txtDecWordInputMcpplus.Text)))
		End If
	End Sub
	
	'Textbox DEC
	Private Sub txtDecWordAnalogInputMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordAnalogInputMcpplus.Enter
		txtDecWordAnalogInputMcpplus.SelectAll()
	End Sub
	
	Private Sub txtDecWordAnalogInputMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordAnalogInputMcpplus.KeyPress
		If InputDigit(Asc(e.KeyChar)) Then
		Else
			e.Handled = True
		End If
	End Sub
	
	Private Sub txtDecWordAnalogInputMcpplus_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordAnalogInputMcpplus.LostFocus
		If Val(txtDecWordAnalogInputMcpplus.Text) < MCPPLUS_MINWORDANAIN Then txtDecWordAnalogInputMcpplus.Text = MCPPLUS_MINWORDANAIN
		' Even values are bumped to the next odd one (6154 becomes 6155), so after focus loss this
		' box holds only odd numbers; the hex box's reset value 1809 (6153) is odd too.
		If Val(txtDecWordAnalogInputMcpplus.Text) Mod 2 = 0 Then txtDecWordAnalogInputMcpplus.Text = CInt(Val(txtDecWordAnalogInputMcpplus.Text)) + 1
		' The normalizing CInt runs after the parity step, so text such as 0010 ends as 11.
		txtDecWordAnalogInputMcpplus.Text = CInt(Val(txtDecWordAnalogInputMcpplus.Text))
		
		' Same four-digit hex padding as the input box; it raises the hex box's TextChanged and so
		' its update call.
		txtHexWordAnalogInputMcpplus.Text = Microsoft.VisualBasic.Right("0000" & Hex(txtDecWordAnalogInputMcpplus.Text), 4)
		
	End Sub
	
	Private Sub txtDecWordAnalogInputMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordAnalogInputMcpplus.MouseDown
		txtDecWordAnalogInputMcpplus.SelectAll()
	End Sub
	
	Private Sub txtDecWordAnalogInputMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordAnalogInputMcpplus.TextChanged
		If Not smnuFinderWord.Checked Then
			' The box is clamped to 1..MCPPLUS_MAXWORDANAIN while typing. Parity is enforced only
			' on focus loss, so an even value can reach the update; the second argument is always
			' 0.
			If Val(txtDecWordAnalogInputMcpplus.Text) < 1 Then txtDecWordAnalogInputMcpplus.Text = 1
			If Val(txtDecWordAnalogInputMcpplus.Text) > MCPPLUS_MAXWORDANAIN Then txtDecWordAnalogInputMcpplus.Text = MCPPLUS_MAXWORDANAIN
			Call UpdateResultAnalogInputMcpplus(CInt(Val(txtDecWordAnalogInputMcpplus.Text)), 0)
		End If
	End Sub
	
	'Textbox DEC
	Private Sub txtDecWordCounterInputMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordCounterInputMcpplus.Enter
		txtDecWordCounterInputMcpplus.SelectAll()
	End Sub
	
	Private Sub txtDecWordCounterInputMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordCounterInputMcpplus.KeyPress
		If InputDigit(Asc(e.KeyChar)) Then
		Else
			e.Handled = True
		End If
	End Sub
	
	Private Sub txtDecWordCounterInputMcpplus_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordCounterInputMcpplus.LostFocus
		If Val(txtDecWordCounterInputMcpplus.Text) < MCPPLUS_MINWORDCOUNTIN Then txtDecWordCounterInputMcpplus.Text = MCPPLUS_MINWORDCOUNTIN
		' Counter-input values get the same odd-only rule as the analog box: an even entry such as
		' 5130 is raised to 5131.
		If Val(txtDecWordCounterInputMcpplus.Text) Mod 2 = 0 Then txtDecWordCounterInputMcpplus.Text = CInt(Val(txtDecWordCounterInputMcpplus.Text)) + 1
		txtDecWordCounterInputMcpplus.Text = CInt(Val(txtDecWordCounterInputMcpplus.Text))
		
		' The hex mirror pads to four digits and fires the hex box's update as well.
		txtHexWordCounterInputMcpplus.Text = Microsoft.VisualBasic.Right("0000" & Hex(txtDecWordCounterInputMcpplus.Text), 4)
	End Sub
	
	Private Sub txtDecWordCounterInputMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordCounterInputMcpplus.MouseDown
		txtDecWordCounterInputMcpplus.SelectAll()
	End Sub
	
	Private Sub txtDecWordCounterInputMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordCounterInputMcpplus.TextChanged
		If Not smnuFinderWord.Checked Then
			' The box is clamped to 1..MCPPLUS_MAXWORDCOUNTIN while typing; an even value can
			' still reach UpdateResultCounterInputMcpplus before focus leaves.
			If Val(txtDecWordCounterInputMcpplus.Text) < 1 Then txtDecWordCounterInputMcpplus.Text = 1
			If Val(txtDecWordCounterInputMcpplus.Text) > MCPPLUS_MAXWORDCOUNTIN Then txtDecWordCounterInputMcpplus.Text = MCPPLUS_MAXWORDCOUNTIN
			Call UpdateResultCounterInputMcpplus(CInt(Val(txtDecWordCounterInputMcpplus.Text)), 0)
		End If
	End Sub
	
	'Textbox DEC
	Private Sub txtDecWordOutputMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordOutputMcpplus.Enter
		txtDecWordOutputMcpplus.SelectAll()
	End Sub
	
	Private Sub txtDecWordOutputMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordOutputMcpplus.KeyPress
		If InputDigit(Asc(e.KeyChar)) Then
		Else
			e.Handled = True
		End If
	End Sub
	
	Private Sub txtDecWordOutputMcpplus_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordOutputMcpplus.LostFocus
		' This box is not rewritten through CInt after the floor, so the hex mirror below converts
		' Val's result directly.
		If Val(txtDecWordOutputMcpplus.Text) < MCPPLUS_MINWORDOUT Then txtDecWordOutputMcpplus.Text = MCPPLUS_MINWORDOUT
		
		txtHexWordOutputMcpplus.Text = Microsoft.VisualBasic.Right("0000" & Hex(Val(txtDecWordOutputMcpplus.Text)), 4)
	End Sub
	
	Private Sub txtDecWordOutputMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordOutputMcpplus.MouseDown
		txtDecWordOutputMcpplus.SelectAll()
	End Sub
	
	Private Sub txtDecWordOutputMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordOutputMcpplus.TextChanged
		If Not smnuFinderWord.Checked Then
			' UpdateResultOutputMcpplus takes only the word.
			If Val(txtDecWordOutputMcpplus.Text) < 1 Then txtDecWordOutputMcpplus.Text = 1
			If Val(txtDecWordOutputMcpplus.Text) > MCPPLUS_MAXWORDOUT Then txtDecWordOutputMcpplus.Text = MCPPLUS_MAXWORDOUT
			Call UpdateResultOutputMcpplus(CInt(Val(txtDecWordOutputMcpplus.Text)))
		End If
	End Sub
	
	'Textbox DEC
	Private Sub txtDecWordVirtualMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordVirtualMcpplus.Enter
		txtDecWordVirtualMcpplus.SelectAll()
	End Sub
	
	Private Sub txtDecWordVirtualMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordVirtualMcpplus.KeyPress
		If InputDigit(Asc(e.KeyChar)) Then
		Else
			e.Handled = True
		End If
	End Sub
	
	Private Sub txtDecWordVirtualMcpplus_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordVirtualMcpplus.LostFocus
		' Only the floor is applied on focus loss; TextChanged writes the hex mirror on every
		' change instead.
		If Val(txtDecWordVirtualMcpplus.Text) < MCPPLUS_MINWORDV Then txtDecWordVirtualMcpplus.Text = MCPPLUS_MINWORDV
		
	End Sub
	
	Private Sub txtDecWordVirtualMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordVirtualMcpplus.MouseDown
		txtDecWordVirtualMcpplus.SelectAll()
	End Sub
	
	Private Sub txtDecWordVirtualMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordVirtualMcpplus.TextChanged
		' Unlike most handlers here, the clamps and the hex mirror run even while smnuFinderWord
		' is checked; only the update call is gated.
		If Val(txtDecWordVirtualMcpplus.Text) < 1 Then txtDecWordVirtualMcpplus.Text = 1
		If Val(txtDecWordVirtualMcpplus.Text) > MCPPLUS_MAXWORDV Then txtDecWordVirtualMcpplus.Text = MCPPLUS_MAXWORDV
		
		txtHexWordVirtualMcpplus.Text = Microsoft.VisualBasic.Right("0000" & Hex(Val(txtDecWordVirtualMcpplus.Text)), 4)
		
		' IsHandleCreated is false until the form's window exists, so text set while the form is
		' being built fills the boxes without running the update.
		If Me.IsHandleCreated Then
			If Not smnuFinderWord.Checked Then
				' The bit number comes from txtBitVirtualMcpplus, which its own handler keeps
				' within 0..7; the first argument is always 0.
				Call UpdateResultVirtualMcpplus(0, Val(txtDecWordVirtualMcpplus.Text), Val(txtBitVirtualMcpplus.Text))
			End If
		End If
	End Sub
	
	'Textbox DEC
	Private Sub txtBitVirtualMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBitVirtualMcpplus.Enter
		txtBitVirtualMcpplus.SelectAll()
	End Sub
	
	Private Sub txtBitVirtualMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBitVirtualMcpplus.KeyPress
		If InputDigit(Asc(e.KeyChar)) Then
		Else
			e.Handled = True
		End If
	End Sub
	
	
	Private Sub txtBitVirtualMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtBitVirtualMcpplus.MouseDown
		txtBitVirtualMcpplus.SelectAll()
	End Sub
	
	Private Sub txtBitVirtualMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBitVirtualMcpplus.TextChanged
		
		' The bit range is 0 to 7: an empty box or 0 reads as 0, and 9 becomes 7.
		If Val(txtBitVirtualMcpplus.Text) <= 0 Then txtBitVirtualMcpplus.Text = 0
		If Val(txtBitVirtualMcpplus.Text) > 7 Then txtBitVirtualMcpplus.Text = 7
		
		If Me.IsHandleCreated Then
			If Not smnuFinderWord.Checked Then
				' A bit change runs the same update as a word change, pairing the new bit with the
				' current decimal word.
				Call UpdateResultVirtualMcpplus(0, Val(txtDecWordVirtualMcpplus.Text), Val(txtBitVirtualMcpplus.Text))
			End If
		End If
	End Sub
	
	'Textbox DEC
	Private Sub txtDecWordCounterMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordCounterMcpplus.Enter
		txtDecWordCounterMcpplus.SelectAll()
	End Sub
	
	Private Sub txtDecWordCounterMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordCounterMcpplus.KeyPress
		If InputDigit(Asc(e.KeyChar)) Then
		Else
			e.Handled = True
		End If
	End Sub
	
	Private Sub txtDecWordCounterMcpplus_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordCounterMcpplus.LostFocus
		' Only the floor is applied here; TextChanged keeps the hex box in step.
		If Val(txtDecWordCounterMcpplus.Text) < MCPPLUS_MINWORDC Then txtDecWordCounterMcpplus.Text = MCPPLUS_MINWORDC
		
	End Sub
	
	Private Sub txtDecWordCounterMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordCounterMcpplus.MouseDown
		txtDecWordCounterMcpplus.SelectAll()
	End Sub
	
	Private Sub txtDecWordCounterMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordCounterMcpplus.TextChanged
		' Same pattern as the virtual word: the clamps and hex mirror always run, and the update
		' is gated by the handle and by smnuFinderWord.
		If Val(txtDecWordCounterMcpplus.Text) < 1 Then txtDecWordCounterMcpplus.Text = 1
		If Val(txtDecWordCounterMcpplus.Text) > MCPPLUS_MAXWORDC Then txtDecWordCounterMcpplus.Text = MCPPLUS_MAXWORDC
		
		txtHexWordCounterMcpplus.Text = Microsoft.VisualBasic.Right("0000" & Hex(Val(txtDecWordCounterMcpplus.Text)), 4)
		
		If Me.IsHandleCreated Then
			If Not smnuFinderWord.Checked Then
				' UpdateResultCounterMcpplus takes the word alone.
				Call UpdateResultCounterMcpplus(Val(txtDecWordCounterMcpplus.Text))
			End If
		End If
	End Sub
	
	Private Sub txtHexWordInputMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordInputMcpplus.Enter
		txtHexWordInputMcpplus.SelectAll()
	End Sub
	
	Private Sub txtHexWordInputMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordInputMcpplus.KeyPress
		If InputHexDigit(Asc(e.KeyChar)) Then
		Else
			e.Handled = True
		End If
	End Sub
	
	Private Sub txtHexWordInputMcpplus_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordInputMcpplus.LostFocus
		' Floor 0002 (2) on focus loss. Writing the decimal box raises its TextChanged, so
		' UpdateResultInputMcpplus runs from there as well.
		If Val("&H" & txtHexWordInputMcpplus.Text & "&") < MCPPLUS_MINWORDIN Then txtHexWordInputMcpplus.Text = "0002"
		txtDecWordInputMcpplus.Text = Val("&H" & txtHexWordInputMcpplus.Text & "&")
	End Sub
	
	Private Sub txtHexWordInputMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordInputMcpplus.MouseDown
		txtHexWordInputMcpplus.SelectAll()
	End Sub
	
	Private Sub txtHexWordInputMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordInputMcpplus.TextChanged
		If Not smnuFinderWord.Checked Then
			' Over MCPPLUS_MAXWORDIN the text becomes 0080 (128).
			If Val("&H" & txtHexWordInputMcpplus.Text & "&") > MCPPLUS_MAXWORDIN Then
				txtHexWordInputMcpplus.Text = "0080"
			End If
			' Val's Double goes straight to UpdateResultInputMcpplus; Option Strict Off lets it
			' convert implicitly.
			Call UpdateResultInputMcpplus(Val("&H" & txtHexWordInputMcpplus.Text & "&"))
		End If
	End Sub
	
	Private Sub txtHexWordAnalogInputMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordAnalogInputMcpplus.Enter
		txtHexWordAnalogInputMcpplus.SelectAll()
	End Sub
	
	Private Sub txtHexWordAnalogInputMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordAnalogInputMcpplus.KeyPress
		If InputHexDigit(Asc(e.KeyChar)) Then
		Else
			e.Handled = True
		End If
	End Sub
	
	Private Sub txtHexWordAnalogInputMcpplus_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordAnalogInputMcpplus.LostFocus
		' The analog-input floor is 1809 (6153). The decimal box written next enforces odd values
		' only on its own focus loss.
		If Val("&H" & txtHexWordAnalogInputMcpplus.Text & "&") < MCPPLUS_MINWORDANAIN Then txtHexWordAnalogInputMcpplus.Text = "1809"
		txtDecWordAnalogInputMcpplus.Text = Val("&H" & txtHexWordAnalogInputMcpplus.Text & "&")
	End Sub
	
	Private Sub txtHexWordAnalogInputMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordAnalogInputMcpplus.MouseDown
		txtHexWordAnalogInputMcpplus.SelectAll()
	End Sub
	
	Private Sub txtHexWordAnalogInputMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordAnalogInputMcpplus.TextChanged
		If Not smnuFinderWord.Checked Then
			' Ceiling 1BFF is 7167, an odd value like the floor.
			If Val("&H" & txtHexWordAnalogInputMcpplus.Text & "&") > MCPPLUS_MAXWORDANAIN Then
				txtHexWordAnalogInputMcpplus.Text = "1BFF"
			End If
			Call UpdateResultAnalogInputMcpplus(Val("&H" & txtHexWordAnalogInputMcpplus.Text & "&"), 0)
		End If
	End Sub
	
	Private Sub txtHexWordCounterInputMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordCounterInputMcpplus.Enter
		txtHexWordCounterInputMcpplus.SelectAll()
	End Sub
	
	Private Sub txtHexWordCounterInputMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordCounterInputMcpplus.KeyPress
		If InputHexDigit(Asc(e.KeyChar)) Then
		Else
			e.Handled = True
		End If
	End Sub
	
	Private Sub txtHexWordCounterInputMcpplus_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordCounterInputMcpplus.LostFocus
		' The counter-input floor is 1409 (5129), odd like the analog reset.
		If Val("&H" & txtHexWordCounterInputMcpplus.Text & "&") < MCPPLUS_MINWORDCOUNTIN Then txtHexWordCounterInputMcpplus.Text = "1409"
		txtDecWordCounterInputMcpplus.Text = Val("&H" & txtHexWordCounterInputMcpplus.Text & "&")
	End Sub
	
	Private Sub txtHexWordCounterInputMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordCounterInputMcpplus.MouseDown
		txtHexWordCounterInputMcpplus.SelectAll()
	End Sub
	
	Private Sub txtHexWordCounterInputMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordCounterInputMcpplus.TextChanged
		If Not smnuFinderWord.Checked Then
			' Ceiling 17FF is 6143.
			If Val("&H" & txtHexWordCounterInputMcpplus.Text & "&") > MCPPLUS_MAXWORDCOUNTIN Then
				txtHexWordCounterInputMcpplus.Text = "17FF"
			End If
			Call UpdateResultCounterInputMcpplus(Val("&H" & txtHexWordCounterInputMcpplus.Text & "&"), 0)
		End If
	End Sub
	
	Private Sub txtHexWordOutputMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordOutputMcpplus.Enter
		txtHexWordOutputMcpplus.SelectAll()
	End Sub
	
	Private Sub txtHexWordOutputMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordOutputMcpplus.KeyPress
		If InputHexDigit(Asc(e.KeyChar)) Then
		Else
			e.Handled = True
		End If
	End Sub
	
	Private Sub txtHexWordOutputMcpplus_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordOutputMcpplus.LostFocus
		' The output floor is 0082 (130), mirrored into the decimal box.
		If Val("&H" & txtHexWordOutputMcpplus.Text & "&") < MCPPLUS_MINWORDOUT Then txtHexWordOutputMcpplus.Text = "0082"
		txtDecWordOutputMcpplus.Text = Val("&H" & txtHexWordOutputMcpplus.Text & "&")
	End Sub
	
	Private Sub txtHexWordOutputMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordOutputMcpplus.MouseDown
		txtHexWordOutputMcpplus.SelectAll()
	End Sub
	
	Private Sub txtHexWordOutputMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordOutputMcpplus.TextChanged
		If Not smnuFinderWord.Checked Then
			' Ceiling 0100 is 256.
			If Val("&H" & txtHexWordOutputMcpplus.Text & "&") > MCPPLUS_MAXWORDOUT Then
				txtHexWordOutputMcpplus.Text = "0100"
			End If
			Call UpdateResultOutputMcpplus(Val("&H" & txtHexWordOutputMcpplus.Text & "&"))
		End If
	End Sub
	
	''' <summary>
	''' The virtual hex box gets the same select-all behaviour; its text is written by the decimal
	''' box's TextChanged.
	''' </summary>
	Private Sub txtHexWordVirtualMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordVirtualMcpplus.Enter
		txtHexWordVirtualMcpplus.SelectAll()
	End Sub
	
	Private Sub txtHexWordVirtualMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordVirtualMcpplus.KeyPress
		' Text written in code by the decimal handler does not go through KeyPress, so this filter
		' affects only typing.
		If InputHexDigit(Asc(e.KeyChar)) Then
		Else
			e.Handled = True
		End If
	End Sub
	
End Class
