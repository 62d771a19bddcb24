' Keeps paired decimal and hexadecimal text boxes for the Mcpplus, Dfcp and Dfts word numbers
' within range and in step, and passes each accepted value to the matching UpdateResult routine.
' KeyPress handlers limit typed characters to decimal or hex digits plus backspace, and Enter and
' MouseDown select the whole text so new typing replaces it. TextChanged handlers clamp values and
' recompute the result; LostFocus handlers enforce lower bounds and write the value into the
' partner box. When smnuFinderWord is checked, most TextChanged handlers return before clamping or
' updating. Setting a box's Text raises its TextChanged again, so a clamp or mirror often runs an
' update twice with the same value.
Option Strict On
Option Explicit On

Partial Public Class frmWordFinder
    Inherits System.Windows.Forms.Form

#Region "TextBox - Mcpplus"
    ''' <summary>
    ''' The lower limit is enforced only here, on leaving the box, so short partial entries such as
    ''' "02" on the way to "0202" are not replaced while typing. The trailing "&amp;" makes Val
    ''' treat the hex digits as a Long, so "FFFF" reads as 65535 rather than -1. Falling back to
    ''' "0202" (514) raises TextChanged and a fresh result; the decimal box then gets the same
    ''' number in base ten, e.g. "514".
    ''' </summary>
    Private Sub txtHexWordVirtualMcpplus_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordVirtualMcpplus.LostFocus
        ' words addresses Mcpplus
        '------------------------------------------
        If Val("&H" & txtHexWordVirtualMcpplus.Text & "&") < MCPPLUS_MINWORDV Then txtHexWordVirtualMcpplus.Text = "0202"
        '------------------------------------------
        txtDecWordVirtualMcpplus.Text = "" & Val("&H" & txtHexWordVirtualMcpplus.Text & "&")
        '------------------------------------------
    End Sub
    ''' <summary>
    ''' A click selects the whole hex value, so the next key typed replaces it rather than inserting
    ''' into it.
    ''' </summary>
    Private Sub txtHexWordVirtualMcpplus_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordVirtualMcpplus.MouseDown
        txtHexWordVirtualMcpplus.SelectAll()
    End Sub
    ''' <summary>
    ''' Runs on every change. With smnuFinderWord checked it returns at once, so the box neither
    ''' clamps nor recomputes. Otherwise a value above MCPPLUS_MAXWORDV becomes "027E" (638); that
    ''' assignment re-enters this handler, which calls UpdateResultVirtualMcpplus with 638, and the
    ''' outer call then repeats the call with the same value. The bit argument is read from
    ''' txtBitVirtualMcpplus as hex, and the first argument is fixed at 0.
    ''' </summary>
    Private Sub txtHexWordVirtualMcpplus_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordVirtualMcpplus.TextChanged
        '------------------------------------------
        If smnuFinderWord.Checked = True Then Exit Sub
        '------------------------------------------
        ' words addresses Mcpplus
        If Val("&H" & txtHexWordVirtualMcpplus.Text & "&") > MCPPLUS_MAXWORDV Then txtHexWordVirtualMcpplus.Text = "027E"
        '------------------------------------------
        Call UpdateResultVirtualMcpplus(0, CInt(Val("&H" & txtHexWordVirtualMcpplus.Text & "&")), CInt(Val("&H" & txtBitVirtualMcpplus.Text & "&")))
        '------------------------------------------
    End Sub
    ''' <summary>
    ''' Keyboard focus, for example by Tab, selects all too, so both ways into the box let new input
    ''' overwrite the old.
    ''' </summary>
    Private Sub txtHexWordCounterMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordCounterMcpplus.Enter
        txtHexWordCounterMcpplus.SelectAll()
    End Sub
    ''' <summary>
    ''' Filters keystrokes through InputHexDigit: digits, A–F in either case and backspace pass;
    ''' other characters are dropped.
    ''' </summary>
    Private Sub txtHexWordCounterMcpplus_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordCounterMcpplus.KeyPress
        If InputHexDigit(Asc(e.KeyChar)) = True Then
            ' enter Valid
        Else
            ' Marking the key handled stops it reaching the box. Pasted text and text set by code
            ' do not pass through this filter, so the range checks in TextChanged and LostFocus
            ' are what bound those values.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Below MCPPLUS_MINWORDC the text becomes "0501" (1281), raising TextChanged and a new counter
    ''' result; the decimal box is then filled from whatever hex text remains.
    ''' </summary>
    Private Sub txtHexWordCounterMcpplus_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordCounterMcpplus.LostFocus
        ' words contacts counter Mcpplus
        '------------------------------------------
        If Val("&H" & txtHexWordCounterMcpplus.Text & "&") < MCPPLUS_MINWORDC Then txtHexWordCounterMcpplus.Text = "0501"
        '------------------------------------------
        txtDecWordCounterMcpplus.Text = "" & Val("&H" & txtHexWordCounterMcpplus.Text & "&")
        '------------------------------------------
    End Sub
    ''' <summary>
    ''' Mouse-down selection mirrors the Enter handler.
    ''' </summary>
    Private Sub txtHexWordCounterMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordCounterMcpplus.MouseDown
        txtHexWordCounterMcpplus.SelectAll()
    End Sub
    ''' <summary>
    ''' The cap depends on chkCounterMcpplus: unchecked it is MCPPLUS_MAXWORDC, checked it is the
    ''' fixed &amp;H6FF (1791). The minimum is left to LostFocus so multi-digit hex can be typed.
    ''' </summary>
    Private Sub txtHexWordCounterMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHexWordCounterMcpplus.TextChanged
        '------------------------------------------
        If smnuFinderWord.Checked = True Then Exit Sub
        '------------------------------------------
        ' words contacts counter Mcpplus 
        If (chkCounterMcpplus.Checked = False) Then
            ' "0700" is 1792; assigning it re-enters this handler, which updates the result, and
            ' the outer call then updates once more with the same number.
            If Val("&H" & txtHexWordCounterMcpplus.Text & "&") > MCPPLUS_MAXWORDC Then txtHexWordCounterMcpplus.Text = "0700"
        Else
            ' Example with the box checked: "0750" is 1872, above &H6FF, so the text becomes
            ' "06FF" and the counter result is computed for 1791.
            If Val("&H" & txtHexWordCounterMcpplus.Text & "&") > &H6FF Then txtHexWordCounterMcpplus.Text = "06FF"
        End If
        '------------------------------------------
        Call UpdateResultCounterMcpplus(CInt(Val("&H" & txtHexWordCounterMcpplus.Text & "&")))
        '------------------------------------------
    End Sub
#End Region

#Region "TextBox - Dfcp"
#Region "Words"
    ''' <summary>
    ''' Keyboard focus selects the whole decimal entry.
    ''' </summary>
    Private Sub txtDecWordInputDfcp_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordInputDfcp.Enter
        txtDecWordInputDfcp.SelectAll()
    End Sub
    Private Sub txtDecWordInputDfcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordInputDfcp.KeyPress
        ' InputDigit lets only 0–9 and backspace through, so a decimal box cannot receive a sign,
        ' point or hex letter from the keyboard.
        If InputDigit(Asc(e.KeyChar)) = True Then
            ' enter Valid
        Else
            ' Refused keys are consumed here and never appear in the box.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Rewrites the text through CInt(Val(...)), which drops leading zeros; when that changes the
    ''' text, e.g. "007" becomes "7", TextChanged runs and recomputes. Hex then receives the text
    ''' and formats it, and prefixing "0000" before keeping the right four characters pads it, so 7
    ''' yields "0007" and 255 yields "00FF". Setting the hex box raises its TextChanged, which calls
    ''' UpdateResultInputDfcp again with the same number. No lower-bound test is made here because
    ''' TextChanged already applies DFCP_MINWORDIN on each change.
    ''' </summary>
    Private Sub txtDecWordInputDfcp_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordInputDfcp.LostFocus

        ' word input Dfcp
        txtDecWordInputDfcp.Text = "" & CInt(Val(txtDecWordInputDfcp.Text))

        '-------------------------------------------------------------------------
        ' convert hex
        txtHexWordInputDfcp.Text = Microsoft.VisualBasic.Right("0000" & Hex(txtDecWordInputDfcp.Text), 4)
        '-------------------------------------------------------------------------
    End Sub
    Private Sub txtDecWordInputDfcp_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordInputDfcp.MouseDown
        txtDecWordInputDfcp.SelectAll()
    End Sub
    ''' <summary>
    ''' Unlike the hex boxes, both bounds are applied on every keystroke: below DFCP_MINWORDIN the
    ''' text becomes "1", above DFCP_MAXWORDIN it becomes "255" (&amp;HFF). Clearing the box gives
    ''' Val 0, so it is refilled at once whenever DFCP_MINWORDIN is above zero. Each replacement
    ''' re-enters this handler, which runs the update for the new text before the outer call runs it
    ''' again.
    ''' </summary>
    Private Sub txtDecWordInputDfcp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordInputDfcp.TextChanged
        '------------------------------------------
        If smnuFinderWord.Checked = True Then Exit Sub
        '------------------------------------------
        ' word input Dfcp
        If Val(txtDecWordInputDfcp.Text) < DFCP_MINWORDIN Then txtDecWordInputDfcp.Text = "1"
        '------------------------------------------
        If Val(txtDecWordInputDfcp.Text) > DFCP_MAXWORDIN Then txtDecWordInputDfcp.Text = "255"
        '------------------------------------------
        ' update result  
        Call UpdateResultInputDfcp(CInt(Val(txtDecWordInputDfcp.Text)))
        '------------------------------------------
    End Sub
    '----
    Private Sub txtDecWordOutputDfcp_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordOutputDfcp.Enter
        ' Select-on-focus, as for the input box.
        txtDecWordOutputDfcp.SelectAll()
    End Sub
    Private Sub txtDecWordOutputDfcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordOutputDfcp.KeyPress
        ' Same decimal-only keystroke filter as the input box.
        If InputDigit(Asc(e.KeyChar)) = True Then
            ' enter Valid
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' DFCP_MINWORDOUT is enforced only on leaving, with "513" (&amp;H201) as fallback. The hex
    ''' partner is then written from Val of the decimal text, so 513 gives "0201"; the decimal text
    ''' itself is not normalised, so when no fallback applies a typed "0600" stays as is while the
    ''' hex box shows "0258".
    ''' </summary>
    Private Sub txtDecWordOutputDfcp_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordOutputDfcp.LostFocus
        ' word output Dfcp
        If Val(txtDecWordOutputDfcp.Text) < DFCP_MINWORDOUT Then txtDecWordOutputDfcp.Text = "513"
        '-------------------------------------------------------------------------
        ' convert hex
        txtHexWordOutputDfcp.Text = Microsoft.VisualBasic.Right("0000" & Hex(Val(txtDecWordOutputDfcp.Text)), 4)
        '-------------------------------------------------------------------------
    End Sub
    Private Sub txtDecWordOutputDfcp_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordOutputDfcp.MouseDown
        txtDecWordOutputDfcp.SelectAll()
    End Sub
    ''' <summary>
    ''' While typing, only values under 1 are replaced, by "1", so a number at or above
    ''' DFCP_MINWORDOUT can be built digit by digit; the true minimum waits for LostFocus. Above
    ''' DFCP_MAXWORDOUT the text becomes "767" (&amp;H2FF).
    ''' </summary>
    Private Sub txtDecWordOutputDfcp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordOutputDfcp.TextChanged
        '------------------------------------------
        If smnuFinderWord.Checked = True Then Exit Sub
        '------------------------------------------
        ' word output Dfcp
        If Val(txtDecWordOutputDfcp.Text) < 1 Then txtDecWordOutputDfcp.Text = "1"
        '------------------------------------------
        If Val(txtDecWordOutputDfcp.Text) > DFCP_MAXWORDOUT Then txtDecWordOutputDfcp.Text = "767"
        '------------------------------------------
        Call UpdateResultOutputDfcp(CInt(Val(txtDecWordOutputDfcp.Text)))
        '------------------------------------------
    End Sub
    '----
    Private Sub txtDecWordVirtualDfcp_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDecWordVirtualDfcp.Enter
        txtDecWordVirtualDfcp.SelectAll()
    End Sub
    Private Sub txtDecWordVirtualDfcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordVirtualDfcp.KeyPress
        If InputDigit(Asc(e.KeyChar)) = True Then
            ' enter Valid
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Only the lower bound DFCP_MINWORDV is corrected on leaving, to "1153" (&amp;H481). The hex
    ''' box needs no write here, because the resulting TextChanged mirrors it.
    ''' </summary>
    Private Sub txtDecWordVirtualDfcp_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordVirtualDfcp.LostFocus
        ' words virtual Dfcp
        If Val(txtDecWordVirtualDfcp.Text) < DFCP_MINWORDV Then txtDecWordVirtualDfcp.Text = "1153"
    End Sub
    Private Sub txtDecWordVirtualDfcp_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordVirtualDfcp.MouseDown
        txtDecWordVirtualDfcp.SelectAll()
    End Sub
    ''' <summary>
    ''' Unlike the handlers above, the clamp to 1..DFCP_MAXWORDV and the hex mirror run before the
    ''' smnuFinderWord test, so the decimal and hex boxes stay in step even when the finder option
    ''' is checked; only the direct result update is skipped. The upper fallback "1279" equals
    ''' &amp;H4FF, the same cap the hex box applies.
    ''' </summary>
    Private Sub txtDecWordVirtualDfcp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordVirtualDfcp.TextChanged
        ' words virtual Dfcp
        If Val(txtDecWordVirtualDfcp.Text) < 1 Then txtDecWordVirtualDfcp.Text = "1"
        ' Writing the hex box next raises its TextChanged, which has no handle test and calls
        ' UpdateResultVirtualDfcp on its own; together with the direct call below, a single
        ' keystroke can recompute twice.
        If Val(txtDecWordVirtualDfcp.Text) > DFCP_MAXWORDV Then txtDecWordVirtualDfcp.Text = "1279"
        '------------------------------------------
        txtHexWordVirtualDfcp.Text = Microsoft.VisualBasic.Right("0000" & Hex(Val(txtDecWordVirtualDfcp.Text)), 4)
        '------------------------------------------
        If Me.IsHandleCreated = True Then
            ' The finder check sits inside the handle test, so it only matters once the form's
            ' window exists.
            If smnuFinderWord.Checked = True Then Exit Sub
            ' Passes the word from this box and the bit from txtBitVirtualDfcp read as decimal;
            ' the first argument is fixed at 0.
            UpdateResultVirtualDfcp(0, CInt(Val(txtDecWordVirtualDfcp.Text)), CInt(Val(txtBitVirtualDfcp.Text)))
        End If
    End Sub
#End Region

#Region "Bit"

    Private Sub txtBitVirtualDfcp_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBitVirtualDfcp.Enter
        txtBitVirtualDfcp.SelectAll()
    End Sub
    Private Sub txtBitVirtualDfcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBitVirtualDfcp.KeyPress
        If InputDigit(Asc(e.KeyChar)) = True Then
            ' enter Valid
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub txtBitVirtualDfcp_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtBitVirtualDfcp.MouseDown
        txtBitVirtualDfcp.SelectAll()
    End Sub
    ''' <summary>
    ''' Holds the bit number between 0 and 15, sixteen positions matching the four hex digits of the
    ''' word boxes: an empty box, read by Val as 0, becomes "0", and "20" becomes "15".
    ''' </summary>
    Private Sub txtBitVirtualDfcp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBitVirtualDfcp.TextChanged
        ' bits virtual Dfcp
        If Val(txtBitVirtualDfcp.Text) <= 0 Then txtBitVirtualDfcp.Text = "0"
        If Val(txtBitVirtualDfcp.Text) > 15 Then txtBitVirtualDfcp.Text = "15"
        '------------------------------------------
        If Me.IsHandleCreated = True Then
            ' As with the word box, clamping happens even when the finder option is checked; only
            ' the update is suppressed.
            If smnuFinderWord.Checked = True Then Exit Sub
            ' The word is read from the decimal box. While a hex word is still being typed, the
            ' decimal box keeps its earlier value until the hex box loses focus, so a bit change
            ' in that window uses the earlier word.
            UpdateResultVirtualDfcp(0, CInt(Val(txtDecWordVirtualDfcp.Text)), CInt(Val(txtBitVirtualDfcp.Text)))
        End If
    End Sub
#End Region

#Region "TextBox - Dfcp registre"
    Private Sub txtDecWordRegisterDfcp_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordRegisterDfcp.Enter
        txtDecWordRegisterDfcp.SelectAll()
    End Sub
    Private Sub txtDecWordRegisterDfcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordRegisterDfcp.KeyPress
        If InputDigit(Asc(e.KeyChar)) = True Then
            ' enter Valid
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Corrects only the lower bound DFCP_MINWORDR, falling back to "2048" (&amp;H800); the decimal
    ''' change then rewrites the hex box through TextChanged.
    ''' </summary>
    Private Sub txtDecWordRegisterDfcp_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordRegisterDfcp.LostFocus
        ' words register Dfcp
        If Val(txtDecWordRegisterDfcp.Text) < DFCP_MINWORDR Then txtDecWordRegisterDfcp.Text = "2048"
    End Sub
    Private Sub txtDecWordRegisterDfcp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordRegisterDfcp.MouseDown
        txtDecWordRegisterDfcp.SelectAll()
    End Sub
    ''' <summary>
    ''' Same order as the virtual word box: clamp to 1..DFCP_MAXWORDR, mirror to the padded hex box,
    ''' then update only once the handle exists and the finder option is off.
    ''' </summary>
    Private Sub txtDecWordRegisterDfcp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordRegisterDfcp.TextChanged
        ' words register Dfcp
        If Val(txtDecWordRegisterDfcp.Text) < 1 Then txtDecWordRegisterDfcp.Text = "1"
        ' "3071" is &HBFF, the cap the hex register box also uses, so both boxes settle on the
        ' same maximum.
        If Val(txtDecWordRegisterDfcp.Text) > DFCP_MAXWORDR Then txtDecWordRegisterDfcp.Text = "3071"
        '------------------------------------------
        txtHexWordRegisterDfcp.Text = Microsoft.VisualBasic.Right("0000" & Hex(Val(txtDecWordRegisterDfcp.Text)), 4)
        '------------------------------------------
        If Me.IsHandleCreated = True Then
            If smnuFinderWord.Checked = True Then Exit Sub
            ' Writing the hex box above has usually already raised its TextChanged and update, so
            ' this call repeats the result for the same register number.
            UpdateResultRegisterDfcp(CInt(Val(txtDecWordRegisterDfcp.Text)))
        End If
    End Sub
#End Region

#Region "TextBox - Dfcp temps"
    Private Sub txtDecWordCounterDfcp_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordCounterDfcp.Enter
        txtDecWordCounterDfcp.SelectAll()
    End Sub
    Private Sub txtDecWordCounterDfcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordCounterDfcp.KeyPress
        If InputDigit(Asc(e.KeyChar)) = True Then
            ' enter Valid
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Lower bound DFCP_MINWORDC falls back to "3072" (&amp;HC00) on leaving; the hex partner
    ''' follows through TextChanged.
    ''' </summary>
    Private Sub txtDecWordCounterDfcp_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordCounterDfcp.LostFocus
        ' words counter Dfcp
        If Val(txtDecWordCounterDfcp.Text) < DFCP_MINWORDC Then txtDecWordCounterDfcp.Text = "3072"
    End Sub
    Private Sub txtDecWordCounterDfcp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordCounterDfcp.MouseDown
        txtDecWordCounterDfcp.SelectAll()
    End Sub
    ''' <summary>
    ''' Clamps to 1..DFCP_MAXWORDC on each change, with "4095" (&amp;HFFF) as the upper fallback,
    ''' mirrors to hex, and updates only after the handle exists and when the finder option is off.
    ''' </summary>
    Private Sub txtDecWordCounterDfcp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordCounterDfcp.TextChanged
        ' words counter Dfcp
        If Val(txtDecWordCounterDfcp.Text) < 1 Then txtDecWordCounterDfcp.Text = "1"
        If Val(txtDecWordCounterDfcp.Text) > DFCP_MAXWORDC Then txtDecWordCounterDfcp.Text = "4095"
        '------------------------------------------
        txtHexWordCounterDfcp.Text = Microsoft.VisualBasic.Right("0000" & Hex(Val(txtDecWordCounterDfcp.Text)), 4)
        '------------------------------------------
        If Me.IsHandleCreated = True Then
            If smnuFinderWord.Checked = True Then Exit Sub
            ' Recomputes the counter result from the decimal text, which the clamps above keep no
            ' higher than DFCP_MAXWORDC.
            UpdateResultCounterDfcp(CInt(Val(txtDecWordCounterDfcp.Text)))
        End If
    End Sub
#End Region

#Region "TextBox - Dfcp entrée"
    Private Sub txtHexWordInputDfcp_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordInputDfcp.Enter
        txtHexWordInputDfcp.SelectAll()
    End Sub
    Private Sub txtHexWordInputDfcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordInputDfcp.KeyPress
        ' Hex boxes use InputHexDigit instead, which also admits A–F and a–f.
        If InputHexDigit(Asc(e.KeyChar)) = True Then
            ' enter Valid
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Below DFCP_MINWORDIN the hex text becomes "0001". The decimal box then receives the value,
    ''' e.g. "00FF" gives "255", and its TextChanged calls UpdateResultInputDfcp a second time with
    ''' the same number.
    ''' </summary>
    Private Sub txtHexWordInputDfcp_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordInputDfcp.LostFocus
        ' word input Dfcp
        '------------------------------------------
        If Val("&H" & txtHexWordInputDfcp.Text & "&") < DFCP_MINWORDIN Then txtHexWordInputDfcp.Text = "0001"
        '------------------------------------------
        txtDecWordInputDfcp.Text = "" & Val("&H" & txtHexWordInputDfcp.Text & "&")
        '------------------------------------------
    End Sub
    Private Sub txtHexWordInputDfcp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordInputDfcp.MouseDown
        txtHexWordInputDfcp.SelectAll()
    End Sub
    ''' <summary>
    ''' Finder check first, then only the upper bound: above DFCP_MAXWORDIN the text becomes "00FF"
    ''' (255), which re-enters this handler before the update below runs again.
    ''' </summary>
    Private Sub txtHexWordInputDfcp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordInputDfcp.TextChanged
        '------------------------------------------
        If smnuFinderWord.Checked = True Then Exit Sub
        '------------------------------------------
        ' word input Dfcp 
        If Val("&H" & txtHexWordInputDfcp.Text & "&") > DFCP_MAXWORDIN Then txtHexWordInputDfcp.Text = "00FF"
        '------------------------------------------
        Call UpdateResultInputDfcp(CInt(Val("&H" & txtHexWordInputDfcp.Text & "&")))
        '------------------------------------------
    End Sub
#End Region

#Region "TextBox - Dfcp sortie"
    Private Sub txtHexWordOutputDfcp_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordOutputDfcp.Enter
        txtHexWordOutputDfcp.SelectAll()
    End Sub
    Private Sub txtHexWordOutputDfcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordOutputDfcp.KeyPress
        If InputHexDigit(Asc(e.KeyChar)) = True Then
            ' enter Valid
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' "0201" is 513, matching the decimal box's fallback, so either box falling below
    ''' DFCP_MINWORDOUT ends at the same number.
    ''' </summary>
    Private Sub txtHexWordOutputDfcp_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordOutputDfcp.LostFocus
        ' word output Dfcp
        '------------------------------------------
        If Val("&H" & txtHexWordOutputDfcp.Text & "&") < DFCP_MINWORDOUT Then txtHexWordOutputDfcp.Text = "0201"
        '------------------------------------------
        txtDecWordOutputDfcp.Text = "" & Val("&H" & txtHexWordOutputDfcp.Text & "&")
        '------------------------------------------
    End Sub
    Private Sub txtHexWordOutputDfcp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordOutputDfcp.MouseDown
        txtHexWordOutputDfcp.SelectAll()
    End Sub
    ''' <summary>
    ''' Above DFCP_MAXWORDOUT the text becomes "02FF" (767), the same cap as the decimal box.
    ''' </summary>
    Private Sub txtHexWordOutputDfcp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordOutputDfcp.TextChanged
        '------------------------------------------
        If smnuFinderWord.Checked = True Then Exit Sub
        '------------------------------------------
        ' word output Dfcp
        If Val("&H" & txtHexWordOutputDfcp.Text & "&") > DFCP_MAXWORDOUT Then txtHexWordOutputDfcp.Text = "02FF"
        '------------------------------------------
        Call UpdateResultOutputDfcp(CInt(Val("&H" & txtHexWordOutputDfcp.Text & "&")))
        '------------------------------------------
    End Sub
#End Region

#Region "TextBox - Dfcp virtuel"
    Private Sub txtHexWordVirtualDfcp_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordVirtualDfcp.Enter
        txtHexWordVirtualDfcp.SelectAll()
    End Sub
    Private Sub txtHexWordVirtualDfcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordVirtualDfcp.KeyPress
        If InputHexDigit(Asc(e.KeyChar)) = True Then
            ' enter Valid
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Below DFCP_MINWORDV the text becomes "0481" (1153), the decimal fallback written in hex.
    ''' </summary>
    Private Sub txtHexWordVirtualDfcp_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordVirtualDfcp.LostFocus
        ' words resultat Dfcp
        If Val("&H" & txtHexWordVirtualDfcp.Text & "&") < DFCP_MINWORDV Then txtHexWordVirtualDfcp.Text = "0481"
        ' Writing the decimal box raises its TextChanged, which writes this box back in padded
        ' four-digit form, so a typed "481" is shown as "0481" after leaving.
        txtDecWordVirtualDfcp.Text = "" & Val("&H" & txtHexWordVirtualDfcp.Text & "&")
    End Sub
    Private Sub txtHexWordVirtualDfcp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordVirtualDfcp.MouseDown
        txtHexWordVirtualDfcp.SelectAll()
    End Sub
    ''' <summary>
    ''' Caps at DFCP_MAXWORDV with "04FF" (1279). The bit is read from txtBitVirtualDfcp as decimal,
    ''' whereas the Mcpplus virtual handler reads its bit box as hex.
    ''' </summary>
    Private Sub txtHexWordVirtualDfcp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordVirtualDfcp.TextChanged
        '------------------------------------------
        If smnuFinderWord.Checked = True Then Exit Sub
        '------------------------------------------
        ' words resultat Dfcp
        If Val("&H" & txtHexWordVirtualDfcp.Text & "&") > DFCP_MAXWORDV Then txtHexWordVirtualDfcp.Text = "04FF"
        '------------------------------------------
        Call UpdateResultVirtualDfcp(0, CInt(Val("&H" & txtHexWordVirtualDfcp.Text & "&")), CInt(Val(txtBitVirtualDfcp.Text)))
        '------------------------------------------
    End Sub
#End Region

#Region "TextBox - Dfcp registre"
    Private Sub txtHexWordRegisterDfcp_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordRegisterDfcp.Enter
        txtHexWordRegisterDfcp.SelectAll()
    End Sub
    Private Sub txtHexWordRegisterDfcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordRegisterDfcp.KeyPress
        If InputHexDigit(Asc(e.KeyChar)) = True Then
            ' enter Valid
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Lower fallback "0800" is 2048, the decimal box's fallback in hex.
    ''' </summary>
    Private Sub txtHexWordRegisterDfcp_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordRegisterDfcp.LostFocus
        ' words register Dfcp
        If Val("&H" & txtHexWordRegisterDfcp.Text & "&") < DFCP_MINWORDR Then txtHexWordRegisterDfcp.Text = "0800"
        ' Filling the decimal box makes its TextChanged rewrite this box padded to four digits and
        ' recompute the register result.
        txtDecWordRegisterDfcp.Text = "" & Val("&H" & txtHexWordRegisterDfcp.Text & "&")
    End Sub
    Private Sub txtHexWordRegisterDfcp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordRegisterDfcp.MouseDown
        txtHexWordRegisterDfcp.SelectAll()
    End Sub
    ''' <summary>
    ''' Returns at once with the finder option checked; otherwise caps at DFCP_MAXWORDR with "0BFF"
    ''' (3071) and recomputes.
    ''' </summary>
    Private Sub txtHexWordRegisterDfcp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordRegisterDfcp.TextChanged
        '------------------------------------------
        If smnuFinderWord.Checked = True Then Exit Sub
        '------------------------------------------
        ' words register Dfcp
        If Val("&H" & txtHexWordRegisterDfcp.Text & "&") > DFCP_MAXWORDR Then txtHexWordRegisterDfcp.Text = "0BFF"
        '------------------------------------------
        Call UpdateResultRegisterDfcp(CInt(Val("&H" & txtHexWordRegisterDfcp.Text & "&")))
        '------------------------------------------
    End Sub
#End Region

#Region "TextBox - Dfcp temps"
    Private Sub txtHexWordCounterDfcp_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordCounterDfcp.Enter
        txtHexWordCounterDfcp.SelectAll()
    End Sub
    Private Sub txtHexWordCounterDfcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordCounterDfcp.KeyPress
        If InputHexDigit(Asc(e.KeyChar)) = True Then
            ' enter Valid
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Lower fallback "0C00" is 3072; the decimal write that follows reformats this box through the
    ''' decimal handler.
    ''' </summary>
    Private Sub txtHexWordCounterDfcp_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordCounterDfcp.LostFocus
        ' words counter Dfcp
        If Val("&H" & txtHexWordCounterDfcp.Text & "&") < DFCP_MINWORDC Then txtHexWordCounterDfcp.Text = "0C00"
        txtDecWordCounterDfcp.Text = "" & Val("&H" & txtHexWordCounterDfcp.Text & "&")
    End Sub
    Private Sub txtHexWordCounterDfcp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordCounterDfcp.MouseDown
        txtHexWordCounterDfcp.SelectAll()
    End Sub
    ''' <summary>
    ''' Caps at DFCP_MAXWORDC with "0FFF" (4095), the largest value three hex digits can hold.
    ''' </summary>
    Private Sub txtHexWordCounterDfcp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordCounterDfcp.TextChanged
        '------------------------------------------
        If smnuFinderWord.Checked = True Then Exit Sub
        '------------------------------------------
        ' words counter Dfcp
        If Val("&H" & txtHexWordCounterDfcp.Text & "&") > DFCP_MAXWORDC Then txtHexWordCounterDfcp.Text = "0FFF"
        '------------------------------------------
        Call UpdateResultCounterDfcp(CInt(Val("&H" & txtHexWordCounterDfcp.Text & "&")))
        '------------------------------------------
    End Sub
#End Region
#End Region

#Region "TextBox - Dfts"
    Private Sub txtDecWordInputDfts_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordInputDfts.Enter
        txtDecWordInputDfts.SelectAll()
    End Sub
    Private Sub txtDecWordInputDfts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordInputDfts.KeyPress
        If InputDigit(Asc(e.KeyChar)) = True Then
            ' enter Valid
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Order matters: the DFTS_MINWORDIN check (fallback "2") runs first, then CInt(Val(...)) drops
    ''' leading zeros, e.g. "0005" becomes "5", and finally the hex box is written padded to four
    ''' digits, "0005". Each text assignment raises a TextChanged and so another result update.
    ''' </summary>
    Private Sub txtDecWordInputDfts_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordInputDfts.LostFocus

        ' word input Dfts
        If Val(txtDecWordInputDfts.Text) < DFTS_MINWORDIN Then txtDecWordInputDfts.Text = "2"

        ' word input Dfts
        txtDecWordInputDfts.Text = "" & CInt(Val(txtDecWordInputDfts.Text))

        '-------------------------------------------------------------------------
        ' convert hex
        txtHexWordInputDfts.Text = Microsoft.VisualBasic.Right("0000" & Hex(txtDecWordInputDfts.Text), 4)
        '-------------------------------------------------------------------------
    End Sub
    Private Sub txtDecWordInputDfts_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordInputDfts.MouseDown
        txtDecWordInputDfts.SelectAll()
    End Sub
    ''' <summary>
    ''' While typing, only values under 1 are corrected, to "1", leaving DFTS_MINWORDIN to
    ''' LostFocus; above DFTS_MAXWORDIN the text becomes "256" (&amp;H100).
    ''' </summary>
    Private Sub txtDecWordInputDfts_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordInputDfts.TextChanged
        '------------------------------------------
        If smnuFinderWord.Checked = True Then Exit Sub
        '------------------------------------------
        ' word input Dfts
        If Val(txtDecWordInputDfts.Text) < 1 Then txtDecWordInputDfts.Text = "1"
        '------------------------------------------
        If Val(txtDecWordInputDfts.Text) > DFTS_MAXWORDIN Then txtDecWordInputDfts.Text = "256"
        '------------------------------------------
        ' update result  
        Call UpdateResultInputDfts(CInt(Val(txtDecWordInputDfts.Text)))
        '------------------------------------------
    End Sub
    '----
    Private Sub txtDecWordOutputDfts_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordOutputDfts.Enter
        txtDecWordOutputDfts.SelectAll()
    End Sub
    Private Sub txtDecWordOutputDfts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDecWordOutputDfts.KeyPress
        If InputDigit(Asc(e.KeyChar)) = True Then
            ' enter Valid
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Lower bound DFTS_MINWORDOUT on leaving, fallback "258" (&amp;H102); the hex partner is
    ''' computed from Val of the text, e.g. 258 gives "0102".
    ''' </summary>
    Private Sub txtDecWordOutputDfts_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordOutputDfts.LostFocus
        ' word output Dfts
        If Val(txtDecWordOutputDfts.Text) < DFTS_MINWORDOUT Then txtDecWordOutputDfts.Text = "258"
        '-------------------------------------------------------------------------
        ' convert hex
        txtHexWordOutputDfts.Text = Microsoft.VisualBasic.Right("0000" & Hex(Val(txtDecWordOutputDfts.Text)), 4)
        '-------------------------------------------------------------------------
    End Sub
    Private Sub txtDecWordOutputDfts_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDecWordOutputDfts.MouseDown
        txtDecWordOutputDfts.SelectAll()
    End Sub
    ''' <summary>
    ''' Same pattern as the Dfcp output box: under 1 becomes "1", above DFTS_MAXWORDOUT becomes
    ''' "512" (&amp;H200), then the result is recomputed.
    ''' </summary>
    Private Sub txtDecWordOutputDfts_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDecWordOutputDfts.TextChanged
        '------------------------------------------
        If smnuFinderWord.Checked = True Then Exit Sub
        '------------------------------------------
        ' word output Dfts
        If Val(txtDecWordOutputDfts.Text) < 1 Then txtDecWordOutputDfts.Text = "1"
        '------------------------------------------
        If Val(txtDecWordOutputDfts.Text) > DFTS_MAXWORDOUT Then txtDecWordOutputDfts.Text = "512"
        '------------------------------------------
        Call UpdateResultOutputDfts(CInt(Val(txtDecWordOutputDfts.Text)))
        '------------------------------------------
    End Sub

    Private Sub txtHexWordInputDfts_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordInputDfts.Enter
        txtHexWordInputDfts.SelectAll()
    End Sub
    Private Sub txtHexWordInputDfts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordInputDfts.KeyPress
        If InputHexDigit(Asc(e.KeyChar)) = True Then
            ' enter Valid
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' "0002" is the decimal fallback 2 in hex; the decimal write raises that box's TextChanged and
    ''' a second input update.
    ''' </summary>
    Private Sub txtHexWordInputDfts_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordInputDfts.LostFocus
        ' word input Dfts
        '------------------------------------------
        If Val("&H" & txtHexWordInputDfts.Text & "&") < DFTS_MINWORDIN Then txtHexWordInputDfts.Text = "0002"
        '------------------------------------------
        txtDecWordInputDfts.Text = "" & Val("&H" & txtHexWordInputDfts.Text & "&")
        '------------------------------------------
    End Sub
    Private Sub txtHexWordInputDfts_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordInputDfts.MouseDown
        txtHexWordInputDfts.SelectAll()
    End Sub
    ''' <summary>
    ''' Returns first when the finder option is checked, then caps at DFTS_MAXWORDIN with "0100"
    ''' (256).
    ''' </summary>
    Private Sub txtHexWordInputDfts_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordInputDfts.TextChanged
        '------------------------------------------
        If smnuFinderWord.Checked = True Then Exit Sub
        ' word input Dfts
        If Val("&H" & txtHexWordInputDfts.Text & "&") > DFTS_MAXWORDIN Then txtHexWordInputDfts.Text = "0100"
        ' If the cap fired, the nested TextChanged has already run this update for 256, so it runs
        ' twice.
        Call UpdateResultInputDfts(CInt(Val("&H" & txtHexWordInputDfts.Text & "&")))
    End Sub
    Private Sub txtHexWordOutputDfts_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordOutputDfts.Enter
        txtHexWordOutputDfts.SelectAll()
    End Sub
    Private Sub txtHexWordOutputDfts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHexWordOutputDfts.KeyPress
        If InputHexDigit(Asc(e.KeyChar)) = True Then
            ' enter Valid
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' "0102" is 258, the decimal box's fallback.
    ''' </summary>
    Private Sub txtHexWordOutputDfts_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordOutputDfts.LostFocus
        ' word output Dfts
        '------------------------------------------
        If Val("&H" & txtHexWordOutputDfts.Text & "&") < DFTS_MINWORDOUT Then txtHexWordOutputDfts.Text = "0102"
        '------------------------------------------
        txtDecWordOutputDfts.Text = "" & Val("&H" & txtHexWordOutputDfts.Text & "&")
        '------------------------------------------
    End Sub
    Private Sub txtHexWordOutputDfts_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtHexWordOutputDfts.MouseDown
        txtHexWordOutputDfts.SelectAll()
    End Sub
    ''' <summary>
    ''' Caps at DFTS_MAXWORDOUT with "0200" (512), then recomputes the output result from the hex
    ''' text.
    ''' </summary>
    Private Sub txtHexWordOutputDfts_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHexWordOutputDfts.TextChanged
        '------------------------------------------
        If smnuFinderWord.Checked = True Then Exit Sub
        '------------------------------------------
        ' word output Dfts
        '------------------------------------------
        If Val("&H" & txtHexWordOutputDfts.Text & "&") > DFTS_MAXWORDOUT Then txtHexWordOutputDfts.Text = "0200"
        '------------------------------------------
        Call UpdateResultOutputDfts(CInt(Val("&H" & txtHexWordOutputDfts.Text & "&")))
        '------------------------------------------
    End Sub
#End Region
End Class
