' Handles the numeric entry boxes of the word finder form and switches the form between word mode
' (smnuFinderWord checked) and source mode (smnuFinderSource checked). Each entry box follows one
' pattern. Entering or clicking it selects all its text, and keystrokes are filtered through
' InputDigit. A text change clamps the value between a pair of min/max constants and then passes
' it to the matching UpdateResult routine. Most TextChanged handlers act only in word mode, while
' the Dfck2 and Dfcl handlers run in either mode. The menu handlers set both check marks first and
' then call SetTables, whose setters read those marks to decide which boxes are editable and where
' recalculation takes its input.
Option Strict Off
Option Explicit On

Partial Public Class frmWordFinder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Word-mode entry for the Mcpplus virtual address. Writing a clamped value back to Text raises
    ''' TextChanged again. On that second pass the value is already in range, so the update runs
    ''' with the clamped number and the chain stops.
    ''' </summary>
    Private Sub txtVirtualMcpplus_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVirtualMcpplus.TextChanged
        ' In source mode this box is not the input, so the handler returns before clamping or
        ' recalculating. Text placed here in that mode is left as it is and is not fed back into
        ' the update.
        If smnuFinderWord.Checked = False Then Exit Sub

        ' Val reads an empty or non-numeric box as 0, so clearing the box counts as a value below
        ' the minimum whenever MCPPLUS_MINV is above 0. Option Strict Off lets the numeric
        ' constant be assigned to Text, which converts it to its decimal string.
        If Val(txtVirtualMcpplus.Text) < MCPPLUS_MINV Then txtVirtualMcpplus.Text = MCPPLUS_MINV
        If Val(txtVirtualMcpplus.Text) > MCPPLUS_MAXV Then txtVirtualMcpplus.Text = MCPPLUS_MAXV
        ' IsHandleCreated is false until the form's window exists, so text set while the form is
        ' being built is clamped but not yet passed to the result routine. Only the first argument
        ' carries the value; the two zeros match the word-mode virtual call in SetMcpxtTables.
        If Me.IsHandleCreated Then UpdateResultVirtualMcpplus(CInt(Val(txtVirtualMcpplus.Text)), 0, 0)
    End Sub

    ''' <summary>
    ''' Selecting all on entry lets a typed number replace the whole value instead of being inserted
    ''' into it.
    ''' </summary>
    Private Sub txtCounterMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCounterMcpplus.Enter
        txtCounterMcpplus.SelectAll()
    End Sub

    ''' <summary>
    ''' InputDigit receives the character code, and any key it rejects is marked handled, so the
    ''' TextBox does not insert it. Text pasted from the context menu raises no KeyPress, which is
    ''' why the TextChanged handlers still go through Val and clamp.
    ''' </summary>
    Private Sub txtCounterMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCounterMcpplus.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
        Exit Sub
    End Sub

    ''' <summary>
    ''' SelectAll runs on each mouse press, so a click selects the whole value instead of placing
    ''' the caret inside it.
    ''' </summary>
    Private Sub txtCounterMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtCounterMcpplus.MouseDown
        txtCounterMcpplus.SelectAll()
    End Sub

    ''' <summary>
    ''' The range depends on chkCounterMcpplus. Unchecked uses the MCPPLUS_MINC8/MAXC8 pair and
    ''' checked uses MINC16/MAXC16, and chkCounterMcpplus_Click repeats the same choice when the box
    ''' is toggled.
    ''' </summary>
    Private Sub txtCounterMcpplus_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCounterMcpplus.TextChanged
        If smnuFinderWord.Checked = False Then Exit Sub

        If chkCounterMcpplus.Checked = False Then
            ' The lower test is at-or-below, so a value equal to the minimum also has the minimum
            ' written back. The address boxes in this file replace only values strictly below
            ' their minimum.
            If Val(txtCounterMcpplus.Text) <= MCPPLUS_MINC8 Then txtCounterMcpplus.Text = MCPPLUS_MINC8
            If Val(txtCounterMcpplus.Text) > MCPPLUS_MAXC8 Then txtCounterMcpplus.Text = MCPPLUS_MAXC8
        Else
            If Val(txtCounterMcpplus.Text) <= MCPPLUS_MINC16 Then txtCounterMcpplus.Text = MCPPLUS_MINC16
            If Val(txtCounterMcpplus.Text) > MCPPLUS_MAXC16 Then txtCounterMcpplus.Text = MCPPLUS_MAXC16
        End If
        If Me.IsHandleCreated Then UpdateResultCounterMcpplus(CInt(Val(txtCounterMcpplus.Text)))
    End Sub

    ''' <summary>
    ''' A CheckBox changes its check state before raising Click, so Checked already holds the new
    ''' setting here. Both branches re-clamp the current counter against the limits for that setting
    ''' and recompute, because a value valid under one range may fall outside the other.
    ''' </summary>
    Private Sub chkCounterMcpplus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCounterMcpplus.Click
        If smnuFinderWord.Checked = False Then
            If chkCounterMcpplus.Checked = False Then
                ' Source mode reads the hex word box as a Long by wrapping it as &H...&. The
                ' trailing & keeps a value such as FFFF at 65535 instead of the -1 a plain
                ' four-digit hex literal gives. A word above MCPPLUS_MAXWORDC is replaced by the
                ' text 0700.
                If Val("&H" & txtHexWordCounterMcpplus.Text & "&") > MCPPLUS_MAXWORDC Then txtHexWordCounterMcpplus.Text = "0700"
            Else
                ' With the box checked the cap is 1791, which is &H06FF, the text written back.
                ' Example: 0800 reads as 2048, which exceeds 1791, so the box becomes 06FF and
                ' 1791 is passed on.
                If Val("&H" & txtHexWordCounterMcpplus.Text & "&") > 1791 Then txtHexWordCounterMcpplus.Text = "06FF"
            End If
            ' The hex box is read again after any replacement, so the update sees the capped word
            ' rather than the value typed.
            UpdateResultCounterMcpplus(Val("&H" & txtHexWordCounterMcpplus.Text & "&"))
        Else
            ' Word mode clamps the decimal counter box against the new limits. Any replacement
            ' also raises txtCounterMcpplus_TextChanged, which clamps and may update on its own
            ' before the call below, so one click can update twice.
            If chkCounterMcpplus.Checked = False Then
                If Val(txtCounterMcpplus.Text) < MCPPLUS_MINC8 Then txtCounterMcpplus.Text = MCPPLUS_MINC8
                If Val(txtCounterMcpplus.Text) > MCPPLUS_MAXC8 Then txtCounterMcpplus.Text = MCPPLUS_MAXC8
            Else
                If Val(txtCounterMcpplus.Text) < MCPPLUS_MINC16 Then txtCounterMcpplus.Text = MCPPLUS_MINC16
                If Val(txtCounterMcpplus.Text) > MCPPLUS_MAXC16 Then txtCounterMcpplus.Text = MCPPLUS_MAXC16
            End If
            UpdateResultCounterMcpplus(CInt(Val(txtCounterMcpplus.Text)))
        End If
    End Sub

    Private Sub txtInputDfcp_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInputDfcp.Enter
        txtInputDfcp.SelectAll()
    End Sub

    Private Sub txtInputDfcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInputDfcp.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
        Exit Sub
    End Sub

    Private Sub txtInputDfcp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtInputDfcp.MouseDown
        txtInputDfcp.SelectAll()
    End Sub

    ''' <summary>
    ''' Dfcp input address, clamped to DFCP_MINADD..DFCP_MAXADD; the output box below uses the same
    ''' pair of limits.
    ''' </summary>
    Private Sub txtInputDfcp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInputDfcp.TextChanged
        If smnuFinderWord.Checked = False Then Exit Sub

        If Val(txtInputDfcp.Text) < DFCP_MINADD Then txtInputDfcp.Text = DFCP_MINADD
        If Val(txtInputDfcp.Text) > DFCP_MAXADD Then txtInputDfcp.Text = DFCP_MAXADD
        If Me.IsHandleCreated Then UpdateResultInputDfcp(CInt(Val(txtInputDfcp.Text)))
    End Sub

    Private Sub txtOutputDfcp_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOutputDfcp.Enter
        txtOutputDfcp.SelectAll()
    End Sub

    Private Sub txtOutputDfcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOutputDfcp.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
        Exit Sub
    End Sub

    Private Sub txtOutputDfcp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtOutputDfcp.MouseDown
        txtOutputDfcp.SelectAll()
    End Sub

    ''' <summary>
    ''' Same address limits as the Dfcp input box, but the result goes to UpdateResultOutputDfcp.
    ''' </summary>
    Private Sub txtOutputDfcp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOutputDfcp.TextChanged
        If smnuFinderWord.Checked = False Then Exit Sub

        If Val(txtOutputDfcp.Text) < DFCP_MINADD Then txtOutputDfcp.Text = DFCP_MINADD
        If Val(txtOutputDfcp.Text) > DFCP_MAXADD Then txtOutputDfcp.Text = DFCP_MAXADD
        If Me.IsHandleCreated Then UpdateResultOutputDfcp(CInt(Val(txtOutputDfcp.Text)))
    End Sub

    Private Sub txtVirtualDfcp_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVirtualDfcp.Enter
        txtVirtualDfcp.SelectAll()
    End Sub

    Private Sub txtVirtualDfcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVirtualDfcp.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
        Exit Sub
    End Sub

    Private Sub txtVirtualDfcp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtVirtualDfcp.MouseDown
        txtVirtualDfcp.SelectAll()
    End Sub

    ''' <summary>
    ''' As with the Mcpplus virtual box, only the first update argument carries the value and the
    ''' other two are 0.
    ''' </summary>
    Private Sub txtVirtualDfcp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVirtualDfcp.TextChanged
        If smnuFinderWord.Checked = False Then Exit Sub

        If Val(txtVirtualDfcp.Text) < DFCP_MINV Then txtVirtualDfcp.Text = DFCP_MINV
        If Val(txtVirtualDfcp.Text) > DFCP_MAXV Then txtVirtualDfcp.Text = DFCP_MAXV
        If Me.IsHandleCreated Then UpdateResultVirtualDfcp(CInt(Val(txtVirtualDfcp.Text)), 0, 0)
    End Sub

    Private Sub txtRegisterDfcp_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRegisterDfcp.Enter
        txtRegisterDfcp.SelectAll()
    End Sub

    Private Sub txtRegisterDfcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRegisterDfcp.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
        Exit Sub
    End Sub

    Private Sub txtRegisterDfcp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtRegisterDfcp.MouseDown
        txtRegisterDfcp.SelectAll()
    End Sub

    ''' <summary>
    ''' Like the Mcpplus counter, the register box treats a value equal to DFCP_MINR as out of range
    ''' and rewrites it with the minimum.
    ''' </summary>
    Private Sub txtRegisterDfcp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRegisterDfcp.TextChanged
        If smnuFinderWord.Checked = False Then Exit Sub

        If Val(txtRegisterDfcp.Text) <= DFCP_MINR Then txtRegisterDfcp.Text = DFCP_MINR
        If Val(txtRegisterDfcp.Text) > DFCP_MAXR Then txtRegisterDfcp.Text = DFCP_MAXR
        If Me.IsHandleCreated Then UpdateResultRegisterDfcp(CInt(Val(txtRegisterDfcp.Text)))
    End Sub

    Private Sub txtCounterDfcp_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCounterDfcp.Enter
        txtCounterDfcp.SelectAll()
    End Sub

    Private Sub txtCounterDfcp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCounterDfcp.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
        Exit Sub
    End Sub

    Private Sub txtCounterDfcp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtCounterDfcp.MouseDown
        txtCounterDfcp.SelectAll()
    End Sub

    ''' <summary>
    ''' Counter limits are DFCP_MINC..DFCP_MAXC, with the same at-or-below test on the low end.
    ''' </summary>
    Private Sub txtCounterDfcp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCounterDfcp.TextChanged
        If smnuFinderWord.Checked = False Then Exit Sub

        If Val(txtCounterDfcp.Text) <= DFCP_MINC Then txtCounterDfcp.Text = DFCP_MINC
        If Val(txtCounterDfcp.Text) > DFCP_MAXC Then txtCounterDfcp.Text = DFCP_MAXC
        If Me.IsHandleCreated Then UpdateResultCounterDfcp(CInt(Val(txtCounterDfcp.Text)))
    End Sub

    Private Sub txtInputDfts_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInputDfts.Enter
        txtInputDfts.SelectAll()
    End Sub

    Private Sub txtInputDfts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInputDfts.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
        Exit Sub
    End Sub

    Private Sub txtInputDfts_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtInputDfts.MouseDown
        txtInputDfts.SelectAll()
    End Sub

    ''' <summary>
    ''' Dfts input and output boxes share the DFTS_MINADD/DFTS_MAXADD limits and feed separate
    ''' update routines.
    ''' </summary>
    Private Sub txtInputDfts_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInputDfts.TextChanged
        If smnuFinderWord.Checked = False Then Exit Sub

        If Val(txtInputDfts.Text) < DFTS_MINADD Then txtInputDfts.Text = DFTS_MINADD
        If Val(txtInputDfts.Text) > DFTS_MAXADD Then txtInputDfts.Text = DFTS_MAXADD
        If Me.IsHandleCreated Then UpdateResultInputDfts(CInt(Val(txtInputDfts.Text)))
    End Sub

    Private Sub txtOutputDfts_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOutputDfts.Enter
        txtOutputDfts.SelectAll()
    End Sub

    Private Sub txtOutputDfts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOutputDfts.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
        Exit Sub
    End Sub

    Private Sub txtOutputDfts_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtOutputDfts.MouseDown
        txtOutputDfts.SelectAll()
    End Sub

    ''' <summary>
    ''' Mirrors txtInputDfts_TextChanged but sends the value to UpdateResultOutputDfts.
    ''' </summary>
    Private Sub txtOutputDfts_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOutputDfts.TextChanged
        If smnuFinderWord.Checked = False Then Exit Sub

        If Val(txtOutputDfts.Text) < DFTS_MINADD Then txtOutputDfts.Text = DFTS_MINADD
        If Val(txtOutputDfts.Text) > DFTS_MAXADD Then txtOutputDfts.Text = DFTS_MAXADD
        If Me.IsHandleCreated Then UpdateResultOutputDfts(CInt(Val(txtOutputDfts.Text)))
    End Sub

    Private Sub txtIdDfck2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdDfck2.Enter
        txtIdDfck2.SelectAll()
    End Sub
    Private Sub txtIdDfck2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIdDfck2.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
        Exit Sub
    End Sub
    Private Sub txtIdDfck2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtIdDfck2.MouseDown
        txtIdDfck2.SelectAll()
    End Sub
    ''' <summary>
    ''' The Dfck2 and Dfcl handlers have no word-mode guard, so they clamp and recompute in both
    ''' modes.
    ''' </summary>
    Private Sub txtIdDfck2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIdDfck2.TextChanged
        If Val(txtIdDfck2.Text) < DFCK2_MINID Then txtIdDfck2.Text = DFCK2_MINID
        If Val(txtIdDfck2.Text) > DFCK2_MAXID Then txtIdDfck2.Text = DFCK2_MAXID
        ' Both Dfck2 boxes are read on every change; Val reads the leading digits of each. Each
        ' box's own handler keeps its value within range: 1–8 for the id and 1–20 for the zone.
        If Me.IsHandleCreated Then UpdateResultInputDfck2(CInt(Val(txtIdDfck2.Text)), CInt(Val(txtZoneDfck2.Text)))
    End Sub
    Private Sub txtZoneDfck2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZoneDfck2.Enter
        txtZoneDfck2.SelectAll()
    End Sub
    Private Sub txtZoneDfck2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZoneDfck2.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
        Exit Sub
    End Sub
    Private Sub txtZoneDfck2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtZoneDfck2.MouseDown
        txtZoneDfck2.SelectAll()
    End Sub
    ''' <summary>
    ''' A zone change also re-reads the id box, because the update takes both values together. The
    ''' id itself is not re-clamped here and relies on its own handler.
    ''' </summary>
    Private Sub txtZoneDfck2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZoneDfck2.TextChanged
        If Val(txtZoneDfck2.Text) < DFCK2_MINZONE Then txtZoneDfck2.Text = DFCK2_MINZONE
        If Val(txtZoneDfck2.Text) > DFCK2_MAXZONE Then txtZoneDfck2.Text = DFCK2_MAXZONE
        If Me.IsHandleCreated Then UpdateResultInputDfck2(CInt(Val(txtIdDfck2.Text)), CInt(Val(txtZoneDfck2.Text)))
    End Sub
    ''' <summary>
    ''' This handler is wired only to optDecDfck2, but CheckedChanged fires whether that control
    ''' becomes checked or unchecked, so either switch recomputes and recolors. There is no
    ''' IsHandleCreated test, so the update also runs if the check state changes before the window
    ''' exists.
    ''' </summary>
    Private Sub optDfck2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDecDfck2.CheckedChanged
        UpdateResultInputDfck2(CInt(Val(txtIdDfck2.Text)), CInt(Val(txtZoneDfck2.Text)))
        ChangeCellColorDfck2()
    End Sub
    Private Sub txtIdDfcl_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdDfcl.Enter
        txtIdDfcl.SelectAll()
    End Sub
    Private Sub txtIdDfcl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIdDfcl.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
        Exit Sub
    End Sub
    Private Sub txtIdDfcl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtIdDfcl.MouseDown
        txtIdDfcl.SelectAll()
    End Sub
    ''' <summary>
    ''' Dfcl takes three inputs. Each of its handlers clamps only its own box and then passes all
    ''' three, read through Val, to UpdateResultInputDfcl.
    ''' </summary>
    Private Sub txtIdDfcl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIdDfcl.TextChanged
        If Val(txtIdDfcl.Text) < DFCL_MINID Then txtIdDfcl.Text = DFCL_MINID
        If Val(txtIdDfcl.Text) > DFCL_MAXID Then txtIdDfcl.Text = DFCL_MAXID
        If Me.IsHandleCreated Then UpdateResultInputDfcl(CInt(Val(txtIdDfcl.Text)), CInt(Val(txtZoneDfcl.Text)), CInt(Val(txtPointDfcl.Text)))
    End Sub
    Private Sub txtZoneDfcl_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZoneDfcl.Enter
        txtZoneDfcl.SelectAll()
    End Sub
    Private Sub txtZoneDfcl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZoneDfcl.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
        Exit Sub
    End Sub
    Private Sub txtZoneDfcl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtZoneDfcl.MouseDown
        txtZoneDfcl.SelectAll()
    End Sub
    ''' <summary>
    ''' The zone is clamped to DFCL_MINZONE..DFCL_MAXZONE, and the id and point are passed as they
    ''' currently stand.
    ''' </summary>
    Private Sub txtZoneDfcl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZoneDfcl.TextChanged
        If Val(txtZoneDfcl.Text) < DFCL_MINZONE Then txtZoneDfcl.Text = DFCL_MINZONE
        If Val(txtZoneDfcl.Text) > DFCL_MAXZONE Then txtZoneDfcl.Text = DFCL_MAXZONE
        If Me.IsHandleCreated Then UpdateResultInputDfcl(CInt(Val(txtIdDfcl.Text)), CInt(Val(txtZoneDfcl.Text)), CInt(Val(txtPointDfcl.Text)))
    End Sub
    Private Sub txtPointDfcl_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPointDfcl.Enter
        txtPointDfcl.SelectAll()
    End Sub
    Private Sub txtPointDfcl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPointDfcl.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
        Exit Sub
    End Sub
    Private Sub txtPointDfcl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtPointDfcl.MouseDown
        txtPointDfcl.SelectAll()
    End Sub
    ''' <summary>
    ''' Point limits are DFCL_MINPOINT..DFCL_MAXPOINT, using the same three-value update as the id
    ''' and zone boxes.
    ''' </summary>
    Private Sub txtPointDfcl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPointDfcl.TextChanged
        If Val(txtPointDfcl.Text) < DFCL_MINPOINT Then txtPointDfcl.Text = DFCL_MINPOINT
        If Val(txtPointDfcl.Text) > DFCL_MAXPOINT Then txtPointDfcl.Text = DFCL_MAXPOINT
        If Me.IsHandleCreated Then UpdateResultInputDfcl(CInt(Val(txtIdDfcl.Text)), CInt(Val(txtZoneDfcl.Text)), CInt(Val(txtPointDfcl.Text)))
    End Sub
    ''' <summary>
    ''' Same pattern as optDfck2_CheckedChanged, recomputing the Dfcl result and then recoloring
    ''' with ChangeCellColorDfcl.
    ''' </summary>
    Private Sub optDecDfcl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDecDfcl.CheckedChanged
        UpdateResultInputDfcl(CInt(Val(txtIdDfcl.Text)), CInt(Val(txtZoneDfcl.Text)), CInt(Val(txtPointDfcl.Text)))
        ChangeCellColorDfcl()
    End Sub

    Private Sub smnuFinderExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuFinderExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The two mode items act as a pair, so after either click one is checked and the other is not.
    ''' The marks must be set before SetTables, because SetMcpxtTables reads smnuFinderWord.Checked
    ''' to choose the mode.
    ''' </summary>
    Private Sub smnuFinderWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuFinderWord.Click
        smnuFinderWord.Checked = True
        smnuFinderSource.Checked = False
        SetTables()
    End Sub

    ''' <summary>
    ''' Source mode takes the same steps in the same order, with the check marks reversed.
    ''' </summary>
    Private Sub smnuFinderSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles smnuFinderSource.Click
        smnuFinderWord.Checked = False
        smnuFinderSource.Checked = True
        SetTables()
    End Sub
    ''' <summary>
    ''' Applies the current mode to each table in turn: Mcpxt, Mcpplus, Dfcp, then Dfts.
    ''' SetMcpxtTables below both switches the editable boxes and recomputes the results from the
    ''' boxes that have become the input.
    ''' </summary>
    Private Sub SetTables()
        SetMcpxtTables()
        SetMcpplusTables()
        SetDfcpTables()
        SetDftsTables()
    End Sub
    ''' <summary>
    ''' Swaps which Mcpxt boxes are editable. In source mode the decimal and hex word boxes are
    ''' white and editable, while the address and channel boxes are read-only; word mode reverses
    ''' this. Read-only boxes are painted yellow, or cyan for the channel and hex ones, so the color
    ''' shows which side is the input.
    ''' </summary>
    Private Sub SetMcpxtTables()
        If smnuFinderWord.Checked = False Then
            txtInputMcpxt.ReadOnly = True
            txtInputMcpxt.BackColor = Color.Yellow

            txtChannelInputMcpxt.ReadOnly = True
            txtChannelInputMcpxt.BackColor = Color.Cyan

            txtDecWordInputMcpxt.ReadOnly = False
            txtDecWordInputMcpxt.BackColor = Color.White
            txtHexWordInputMcpxt.ReadOnly = False
            txtHexWordInputMcpxt.BackColor = Color.White
            ' Recomputes from the decimal word box, and the hex box is not read. The channel
            ' argument is 0 because the channel box is read-only in this mode.
            UpdateResultInputMcpxt(CInt(Val(txtDecWordInputMcpxt.Text)), 0)

            txtOutputMcpxt.ReadOnly = True
            txtOutputMcpxt.BackColor = Color.Yellow

            txtChannelOutputMcpxt.ReadOnly = True
            txtChannelOutputMcpxt.BackColor = Color.Cyan

            txtDecWordOutputMcpxt.ReadOnly = False
            txtDecWordOutputMcpxt.BackColor = Color.White
            txtHexWordOutputMcpxt.ReadOnly = False
            txtHexWordOutputMcpxt.BackColor = Color.White
            UpdateResultOutputMcpxt(CInt(Val(txtDecWordOutputMcpxt.Text)), 0)


            txtVirtualMcpxt.ReadOnly = True
            txtVirtualMcpxt.BackColor = Color.Yellow

            txtDecWordVirtualMcpxt.ReadOnly = False
            txtDecWordVirtualMcpxt.BackColor = Color.White
            txtHexWordVirtualMcpxt.ReadOnly = False
            txtHexWordVirtualMcpxt.BackColor = Color.White
            txtBitVirtualMcpxt.ReadOnly = False
            txtBitVirtualMcpxt.BackColor = Color.White
            ' The virtual update takes the address first and the word and bit after it. Source
            ' mode fills the word and bit and passes 0 for the address, the reverse of the
            ' word-mode call further down.
            UpdateResultVirtualMcpxt(0, CInt(Val(txtDecWordVirtualMcpxt.Text)), CInt(Val(txtBitVirtualMcpxt.Text)))

            txtRegisterMcpxt.ReadOnly = True
            txtRegisterMcpxt.BackColor = Color.Yellow

            txtDecWordRegisterMcpxt.ReadOnly = False
            txtDecWordRegisterMcpxt.BackColor = Color.White
            txtHexWordRegisterMcpxt.ReadOnly = False
            txtHexWordRegisterMcpxt.BackColor = Color.White
            ' Register and counter updates take a single value. It comes from the decimal word box
            ' in source mode and from the address box in word mode.
            UpdateResultRegisterMcpxt(CInt(Val(txtDecWordRegisterMcpxt.Text)))

            txtCounterMcpxt.ReadOnly = True
            txtCounterMcpxt.BackColor = Color.Yellow

            txtDecWordCounterMcpxt.ReadOnly = False
            txtDecWordCounterMcpxt.BackColor = Color.White
            txtHexWordCounterMcpxt.ReadOnly = False
            txtHexWordCounterMcpxt.BackColor = Color.White
            UpdateResultCounterMcpxt(CInt(Val(txtDecWordCounterMcpxt.Text)))
        Else
            ' Word mode makes the address and channel boxes editable and turns the word boxes into
            ' read-only outputs.
            txtInputMcpxt.ReadOnly = False
            txtInputMcpxt.BackColor = Color.White

            txtChannelInputMcpxt.ReadOnly = False
            txtChannelInputMcpxt.BackColor = Color.White

            txtDecWordInputMcpxt.ReadOnly = True
            txtDecWordInputMcpxt.BackColor = Color.Yellow
            txtHexWordInputMcpxt.ReadOnly = True
            txtHexWordInputMcpxt.BackColor = Color.Cyan
            ' Val reads only the leading digits, so text pasted with trailing letters still converts
            ' when the mode switches.
            UpdateResultInputMcpxt(CInt(Val(txtInputMcpxt.Text)), CInt(Val(txtChannelInputMcpxt.Text)))

            txtOutputMcpxt.ReadOnly = False
            txtOutputMcpxt.BackColor = Color.White

            txtChannelOutputMcpxt.ReadOnly = False
            txtChannelOutputMcpxt.BackColor = Color.White

            txtDecWordOutputMcpxt.ReadOnly = True
            txtDecWordOutputMcpxt.BackColor = Color.Yellow
            txtHexWordOutputMcpxt.ReadOnly = True
            txtHexWordOutputMcpxt.BackColor = Color.Cyan
            ' The output side is recomputed from its own address and channel boxes, mirroring the
            ' input call above.
            UpdateResultOutputMcpxt(CInt(Val(txtOutputMcpxt.Text)), CInt(Val(txtChannelOutputMcpxt.Text)))

            txtVirtualMcpxt.ReadOnly = False
            txtVirtualMcpxt.BackColor = Color.White

            txtDecWordVirtualMcpxt.ReadOnly = True
            txtDecWordVirtualMcpxt.BackColor = Color.Yellow
            txtHexWordVirtualMcpxt.ReadOnly = True
            txtHexWordVirtualMcpxt.BackColor = Color.Cyan
            txtBitVirtualMcpxt.ReadOnly = True
            txtBitVirtualMcpxt.BackColor = Color.Yellow
            ' The word-mode virtual call passes the address alone, with 0 for word and bit, the
            ' same form txtVirtualMcpplus_TextChanged uses.
            UpdateResultVirtualMcpxt(CInt(Val(txtVirtualMcpxt.Text)), 0, 0)

            txtRegisterMcpxt.ReadOnly = False
            txtRegisterMcpxt.BackColor = Color.White

            txtDecWordRegisterMcpxt.ReadOnly = True
            txtDecWordRegisterMcpxt.BackColor = Color.Yellow
            txtHexWordRegisterMcpxt.ReadOnly = True
            txtHexWordRegisterMcpxt.BackColor = Color.Cyan
            UpdateResultRegisterMcpxt(CInt(Val(txtRegisterMcpxt.Text)))

            txtCounterMcpxt.ReadOnly = False
            txtCounterMcpxt.BackColor = Color.White

            txtDecWordCounterMcpxt.ReadOnly = True
            txtDecWordCounterMcpxt.BackColor = Color.Yellow
            txtHexWordCounterMcpxt.ReadOnly = True
            txtHexWordCounterMcpxt.BackColor = Color.Cyan
            ' SetMcpxtTables clamps nothing; each update receives whatever the boxes currently
            ' hold, converted by Val and CInt.
            UpdateResultCounterMcpxt(CInt(Val(txtCounterMcpxt.Text)))
        End If
    End Sub
End Class
