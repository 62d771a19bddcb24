' Converts device addresses typed into numeric text boxes into result displays, with one tab page
' per panel type; the results come from UpdateResult routines elsewhere in the partial class. Most
' boxes follow one pattern: Enter and MouseDown select all text, KeyPress drops keys that
' InputDigit rejects, and TextChanged clamps the value to the device's minimum and maximum
' constants before recomputing. TextChanged work runs only while the smnuFinderWord menu item is
' checked, and only once the form's window handle exists. Clicking a tab recomputes every result
' on that page from its current boxes, so tab clicks and text edits feed the same update routines.
Partial Public Class frmWordFinder
    Inherits System.Windows.Forms.Form

#Region "SUBMENU TP-MCPxt"

    'Form_Load
    Private Sub frmWordFinder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Appends three spaces, "Ver " and the assembly's product version to the caption set in
        ' the designer.
        Me.Text += "   Ver " & Application.ProductVersion
        ' Selecting the tab in code does not raise tabDevice.Click, so no MCP-xt results are
        ' computed at load; they come later from the text handlers or a tab click.
        tabDevice.SelectedTab = tpgMcpxt
        Call SetTables()

        'Khoi tao gia tri cho WORDFINDER DFCK2
        Call InitTimeSlotDfck2()
        Call InitAsciiDfck2()
        'Khoi tao gia tri cho WORDFINDER DFCL
        Call InitSetPointDfcl()
        Call InitOperationPointDfcl()
        Call InitDescriptionDfcl()
    End Sub

    'Chuyen dang may tim
    Private Sub tabDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles tabDevice.Click
        ' Matches on the selected page's Name against each tab page's designer name; a page not
        ' listed here triggers no recalculation.
        Select Case tabDevice.SelectedTab.Name
            Case tpgMcpxt.Name
                ' Exit Sub leaves the whole handler, not only this Case, so with the word-finder
                ' menu item unchecked nothing on the page is recalculated.
                If Not smnuFinderWord.Checked Then Exit Sub
                ' Val reads only a leading number and yields 0 for empty text, e.g. "12" gives 12
                ' and "" gives 0. These values go to the routines without clamping, because
                ' clamping happens only in the TextChanged handlers.
                Call UpdateResultInputMcpxt(Val(txtInputMcpxt.Text), Val(txtChannelInputMcpxt.Text))
                Call UpdateResultOutputMcpxt(Val(txtOutputMcpxt.Text), Val(txtChannelOutputMcpxt.Text))
                ' The virtual-point routine takes two extra arguments, passed as 0 here just as in
                ' the text handlers.
                Call UpdateResultVirtualMcpxt(Val(txtVirtualMcpxt.Text), 0, 0)
                Call UpdateResultRegisterMcpxt(Val(txtRegisterMcpxt.Text))
                Call UpdateResultCounterMcpxt(Val(txtCounterMcpxt.Text))

            Case tpgMcpplus.Name
                If Not smnuFinderWord.Checked Then Exit Sub
                Call UpdateResultInputMcpplus(Val(txtInputMcpplus.Text))
                Call UpdateResultAnalogInputMcpplus(Val(txtAnalogInputMcpplus.Text), Val(txtChannelAnalogInputMcpplus.Text))
                Call UpdateResultCounterInputMcpplus(Val(txtCounterInputMcpplus.Text), Val(txtChannelCounterInputMcpplus.Text))
                Call UpdateResultOutputMcpplus(Val(txtOutputMcpplus.Text))
                Call UpdateResultVirtualMcpplus(Val(txtVirtualMcpplus.Text), 0, 0)
                Call UpdateResultCounterMcpplus(Val(txtCounterMcpplus.Text))

            Case tpgDfcp.Name
                If Not smnuFinderWord.Checked Then Exit Sub
                Call UpdateResultInputDfcp(Val(txtInputDfcp.Text))
                Call UpdateResultOutputDfcp(Val(txtOutputDfcp.Text))
                Call UpdateResultVirtualDfcp(Val(txtVirtualDfcp.Text), 0, 0)
                Call UpdateResultRegisterDfcp(Val(txtRegisterDfcp.Text))
                Call UpdateResultCounterDfcp(Val(txtCounterDfcp.Text))

            Case tpgDfts.Name
                If Not smnuFinderWord.Checked Then Exit Sub
                Call UpdateResultInputDfts(Val(txtInputDfts.Text))
                Call UpdateResultOutputDfts(Val(txtOutputDfts.Text))

            Case tpgDfcpDfck2.Name
                ' Unlike the four pages above, the DFCK2 and DFCL pages refresh regardless of
                ' smnuFinderWord. Each first forces its decimal option button on, so every switch
                ' to these pages starts in decimal.
                optDecDfck2.Checked = True
                Call UpdateResultInputDfck2(Val(txtIdDfck2.Text), Val(txtZoneDfck2.Text))

            Case tpgDfcpDfcl.Name
                optDecDfcl.Checked = True
                ' DFCL takes a point number in addition to the ID and zone that DFCK2 uses.
                Call UpdateResultInputDfcl(Val(txtIdDfcl.Text), Val(txtZoneDfcl.Text), Val(txtPointDfcl.Text))
        End Select
    End Sub

    'The input MCP-xt
    Private Sub txtInputMcpxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtInputMcpxt.Enter
        ' Selecting all on Enter lets the first typed digit replace the whole value instead of
        ' being inserted into it.
        txtInputMcpxt.SelectAll()
    End Sub
    Private Sub txtInputMcpxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtInputMcpxt.KeyPress
        ' Setting Handled discards the keystroke before it reaches the box, so only characters
        ' InputDigit accepts are typed. Text arriving any other way is still reduced to its
        ' leading number by Val in TextChanged.
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
    End Sub
    Private Sub txtInputMcpxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtInputMcpxt.LostFocus
        ' Rewrites the text as a plain integer when focus leaves, e.g. "007" becomes "7". CInt
        ' rounds any fractional Val result to the nearest integer, with halves going to the even
        ' number. When the text changes, TextChanged runs again. Among the MCP-xt boxes, only the
        ' input and output address boxes have this handler.
        txtInputMcpxt.Text = CInt(Val(Me.txtInputMcpxt.Text))
    End Sub
    Private Sub txtInputMcpxt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles txtInputMcpxt.MouseDown
        ' Selecting on a mouse press as well means clicking into the box gives the same
        ' whole-value selection as tabbing into it.
        txtInputMcpxt.SelectAll()
    End Sub
    Private Sub txtInputMcpxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtInputMcpxt.TextChanged
        ' With the word-finder menu item unchecked, the text is neither clamped nor used.
        If Not smnuFinderWord.Checked Then Exit Sub
        ' An out-of-range value is replaced by the bound. Assigning Text raises TextChanged again,
        ' so the handler re-enters with the clamped value, passes both checks and updates the
        ' result. The outer call then finishes and updates a second time with the same value.
        If Val(txtInputMcpxt.Text) < MCPXT_MINADD Then txtInputMcpxt.Text = MCPXT_MINADD
        If Val(txtInputMcpxt.Text) > MCPXT_MAXADD _
        Then txtInputMcpxt.Text = MCPXT_MAXADD

        ' TextChanged can fire while designer code sets initial text, before the form has a window
        ' handle; this guard keeps results from being computed until the form exists.
        If Me.IsHandleCreated Then
            ' The address box and the channel box feed one result, so the channel box is read as
            ' it currently stands.
            Call UpdateResultInputMcpxt(Val(txtInputMcpxt.Text), Val(txtChannelInputMcpxt.Text))
        End If
    End Sub

    'The channel input MCP-xt
    Private Sub txtChannelInputMcpxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtChannelInputMcpxt.Enter
        txtChannelInputMcpxt.SelectAll()
    End Sub
    Private Sub txtChannelInputMcpxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtChannelInputMcpxt.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
    End Sub
    Private Sub txtChannelInputMcpxt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles txtChannelInputMcpxt.MouseDown
        txtChannelInputMcpxt.SelectAll()
    End Sub
    Private Sub txtChannelInputMcpxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtChannelInputMcpxt.TextChanged
        ' Channel bounds are separate from address bounds, but the result routine is the same one
        ' the input address box calls, so editing either box refreshes the combined result.
        If Not smnuFinderWord.Checked Then Exit Sub
        If Val(txtChannelInputMcpxt.Text) < MCPXT_MINCH Then txtChannelInputMcpxt.Text = MCPXT_MINCH
        If Val(txtChannelInputMcpxt.Text) > MCPXT_MAXCH Then txtChannelInputMcpxt.Text = MCPXT_MAXCH

        If Me.IsHandleCreated Then
            Call UpdateResultInputMcpxt(Val(txtInputMcpxt.Text), Val(txtChannelInputMcpxt.Text))
        End If
    End Sub

    'The output MCP-xt
    Private Sub txtOutputMcpxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtOutputMcpxt.Enter
        txtOutputMcpxt.SelectAll()
    End Sub
    Private Sub txtOutputMcpxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtOutputMcpxt.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
    End Sub
    Private Sub txtOutputMcpxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtOutputMcpxt.LostFocus
        txtOutputMcpxt.Text = CInt(Val(Me.txtOutputMcpxt.Text))
    End Sub
    Private Sub txtOutputMcpxt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles txtOutputMcpxt.MouseDown
        txtOutputMcpxt.SelectAll()
    End Sub
    Private Sub txtOutputMcpxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtOutputMcpxt.TextChanged
        ' Same clamp-then-update pattern as the input address, but the result goes to the output
        ' routine together with the output channel box.
        If Not smnuFinderWord.Checked Then Exit Sub
        If Val(txtOutputMcpxt.Text) < MCPXT_MINADD Then txtOutputMcpxt.Text = MCPXT_MINADD
        If Val(txtOutputMcpxt.Text) > MCPXT_MAXADD _
        Then txtOutputMcpxt.Text = MCPXT_MAXADD

        If Me.IsHandleCreated Then
            Call UpdateResultOutputMcpxt(Val(txtOutputMcpxt.Text), Val(txtChannelOutputMcpxt.Text))
        End If
    End Sub

    'The channel output MCP-xt
    Private Sub txtChannelOutputMcpxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtChannelOutputMcpxt.Enter
        txtChannelOutputMcpxt.SelectAll()
    End Sub
    Private Sub txtChannelOutputMcpxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtChannelOutputMcpxt.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
    End Sub
    Private Sub txtChannelOutputMcpxt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles txtChannelOutputMcpxt.MouseDown
        txtChannelOutputMcpxt.SelectAll()
    End Sub
    Private Sub txtChannelOutputMcpxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtChannelOutputMcpxt.TextChanged
        If Not smnuFinderWord.Checked Then Exit Sub
        ' Output channels clamp to the same MCPXT_MINCH to MCPXT_MAXCH range as input channels.
        If Val(txtChannelOutputMcpxt.Text) < MCPXT_MINCH Then txtChannelOutputMcpxt.Text = MCPXT_MINCH
        If Val(txtChannelOutputMcpxt.Text) > MCPXT_MAXCH Then txtChannelOutputMcpxt.Text = MCPXT_MAXCH

        If Me.IsHandleCreated Then
            Call UpdateResultOutputMcpxt(Val(txtOutputMcpxt.Text), Val(txtChannelOutputMcpxt.Text))
        End If
    End Sub

    'The virtual MCP-xt
    Private Sub txtVirtualMcpxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtVirtualMcpxt.Enter
        txtVirtualMcpxt.SelectAll()
    End Sub
    Private Sub txtVirtualMcpxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtVirtualMcpxt.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
    End Sub
    Private Sub txtVirtualMcpxt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles txtVirtualMcpxt.MouseDown
        txtVirtualMcpxt.SelectAll()
    End Sub
    Private Sub txtVirtualMcpxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtVirtualMcpxt.TextChanged
        If Not smnuFinderWord.Checked Then Exit Sub
        ' Virtual points have their own bounds, MCPXT_MINV to MCPXT_MAXV, and no channel.
        If Val(txtVirtualMcpxt.Text) < MCPXT_MINV Then txtVirtualMcpxt.Text = MCPXT_MINV
        If Val(txtVirtualMcpxt.Text) > MCPXT_MAXV Then txtVirtualMcpxt.Text = MCPXT_MAXV

        If Me.IsHandleCreated Then
            ' Both extra arguments of the virtual routine are fixed at 0 here, matching the call
            ' in tabDevice_Click.
            Call UpdateResultVirtualMcpxt(Val(txtVirtualMcpxt.Text), 0, 0)
        End If
    End Sub

    'The register MCP-xt
    Private Sub txtRegisterMcpxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtRegisterMcpxt.Enter
        txtRegisterMcpxt.SelectAll()
    End Sub
    Private Sub txtRegisterMcpxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtRegisterMcpxt.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
    End Sub
    Private Sub txtRegisterMcpxt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles txtRegisterMcpxt.MouseDown
        txtRegisterMcpxt.SelectAll()
    End Sub
    Private Sub txtRegisterMcpxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtRegisterMcpxt.TextChanged
        If Not smnuFinderWord.Checked Then Exit Sub
        ' The lower test uses <=, so a value equal to MCPXT_MINR is also written back as
        ' MCPXT_MINR; for example, leading zeros on that value are removed.
        If Val(txtRegisterMcpxt.Text) <= MCPXT_MINR Then txtRegisterMcpxt.Text = MCPXT_MINR
        If Val(txtRegisterMcpxt.Text) > MCPXT_MAXR Then txtRegisterMcpxt.Text = MCPXT_MAXR

        If Me.IsHandleCreated Then
            ' The register result depends only on this one box.
            Call UpdateResultRegisterMcpxt(Val(txtRegisterMcpxt.Text))
        End If
    End Sub

    'The counter MCP-xt
    Private Sub txtCounterMcpxt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtCounterMcpxt.Enter
        txtCounterMcpxt.SelectAll()
    End Sub
    Private Sub txtCounterMcpxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtCounterMcpxt.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
    End Sub
    Private Sub txtCounterMcpxt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles txtCounterMcpxt.MouseDown
        txtCounterMcpxt.SelectAll()
    End Sub
    Private Sub txtCounterMcpxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtCounterMcpxt.TextChanged
        If Not smnuFinderWord.Checked Then Exit Sub
        ' Counter values use the same <= lower test as the register box, against MCPXT_MINC.
        If Val(txtCounterMcpxt.Text) <= MCPXT_MINC Then txtCounterMcpxt.Text = MCPXT_MINC
        If Val(txtCounterMcpxt.Text) > MCPXT_MAXC Then txtCounterMcpxt.Text = MCPXT_MAXC

        If Me.IsHandleCreated Then
            Call UpdateResultCounterMcpxt(Val(txtCounterMcpxt.Text))
        End If
    End Sub

#End Region

#Region "SUBMENU TP-MCPPLUS"

    'The input MCP+
    Private Sub txtInputMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtInputMcpplus.Enter
        ' MCP+ boxes follow the MCP-xt pattern, but none of them normalises text on LostFocus.
        txtInputMcpplus.SelectAll()
    End Sub
    Private Sub txtInputMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtInputMcpplus.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
    End Sub
    Private Sub txtInputMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles txtInputMcpplus.MouseDown
        txtInputMcpplus.SelectAll()
    End Sub
    Private Sub txtInputMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtInputMcpplus.TextChanged
        If Not smnuFinderWord.Checked Then Exit Sub
        ' The MCP+ digital input, analog input, counter input and output addresses all clamp to
        ' the same MCPPLUS_MINADD to MCPPLUS_MAXADD range.
        If Val(txtInputMcpplus.Text) < MCPPLUS_MINADD Then txtInputMcpplus.Text = MCPPLUS_MINADD
        If Val(txtInputMcpplus.Text) > MCPPLUS_MAXADD _
        Then txtInputMcpplus.Text = MCPPLUS_MAXADD

        If Me.IsHandleCreated Then
            ' The MCP+ digital input result needs no channel, unlike the MCP-xt input.
            Call UpdateResultInputMcpplus(Val(txtInputMcpplus.Text))
        End If
    End Sub

    'The analog input MCP+
    Private Sub txtAnalogInputMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtAnalogInputMcpplus.Enter
        txtAnalogInputMcpplus.SelectAll()
    End Sub
    Private Sub txtAnalogInputMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtAnalogInputMcpplus.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
    End Sub
    Private Sub txtAnalogInputMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles txtAnalogInputMcpplus.MouseDown
        txtAnalogInputMcpplus.SelectAll()
    End Sub
    Private Sub txtAnalogInputMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtAnalogInputMcpplus.TextChanged
        If Not smnuFinderWord.Checked Then Exit Sub
        If Val(txtAnalogInputMcpplus.Text) < MCPPLUS_MINADD Then txtAnalogInputMcpplus.Text = MCPPLUS_MINADD
        If Val(txtAnalogInputMcpplus.Text) > MCPPLUS_MAXADD _
        Then txtAnalogInputMcpplus.Text = MCPPLUS_MAXADD

        If Me.IsHandleCreated Then
            ' The analog input result combines the address with its own channel box. The counter
            ' input pair below works the same way with a separate pair of boxes.
            Call UpdateResultAnalogInputMcpplus(Val(txtAnalogInputMcpplus.Text), Val(txtChannelAnalogInputMcpplus.Text))
        End If
    End Sub

    'The channel analog input MCP+
    Private Sub txtChannelAnalogInputMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtChannelAnalogInputMcpplus.Enter
        txtChannelAnalogInputMcpplus.SelectAll()
    End Sub
    Private Sub txtChannelAnalogInputMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtChannelAnalogInputMcpplus.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
    End Sub
    Private Sub txtChannelAnalogInputMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles txtChannelAnalogInputMcpplus.MouseDown
        txtChannelAnalogInputMcpplus.SelectAll()
    End Sub
    Private Sub txtChannelAnalogInputMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtChannelAnalogInputMcpplus.TextChanged
        If Not smnuFinderWord.Checked Then Exit Sub
        ' Analog input and counter input channels share the MCPPLUS_MINCH to MCPPLUS_MAXCH bounds.
        If Val(txtChannelAnalogInputMcpplus.Text) < MCPPLUS_MINCH Then txtChannelAnalogInputMcpplus.Text = MCPPLUS_MINCH
        If Val(txtChannelAnalogInputMcpplus.Text) > MCPPLUS_MAXCH Then txtChannelAnalogInputMcpplus.Text = MCPPLUS_MAXCH

        If Me.IsHandleCreated Then
            Call UpdateResultAnalogInputMcpplus(Val(txtAnalogInputMcpplus.Text), Val(txtChannelAnalogInputMcpplus.Text))
        End If
    End Sub

    'The counter input MCP+
    Private Sub txtCounterInputMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtCounterInputMcpplus.Enter
        txtCounterInputMcpplus.SelectAll()
    End Sub
    Private Sub txtCounterInputMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtCounterInputMcpplus.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
    End Sub
    Private Sub txtCounterInputMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles txtCounterInputMcpplus.MouseDown
        txtCounterInputMcpplus.SelectAll()
    End Sub
    Private Sub txtCounterInputMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtCounterInputMcpplus.TextChanged
        If Not smnuFinderWord.Checked Then Exit Sub
        If Val(txtCounterInputMcpplus.Text) < MCPPLUS_MINADD Then txtCounterInputMcpplus.Text = MCPPLUS_MINADD
        If Val(txtCounterInputMcpplus.Text) > MCPPLUS_MAXADD _
        Then txtCounterInputMcpplus.Text = MCPPLUS_MAXADD

        If Me.IsHandleCreated Then
            ' Reads the counter input channel box as it stands, so changing either box of the pair
            ' recomputes the same result.
            Call UpdateResultCounterInputMcpplus(Val(txtCounterInputMcpplus.Text), Val(txtChannelCounterInputMcpplus.Text))
        End If
    End Sub


    'The channel counter input MCP+
    Private Sub txtChannelCounterInputMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtChannelCounterInputMcpplus.Enter
        txtChannelCounterInputMcpplus.SelectAll()
    End Sub
    Private Sub txtChannelCounterInputMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtChannelCounterInputMcpplus.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
    End Sub
    Private Sub txtChannelCounterInputMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles txtChannelCounterInputMcpplus.MouseDown
        txtChannelCounterInputMcpplus.SelectAll()
    End Sub
    Private Sub txtChannelCounterInputMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtChannelCounterInputMcpplus.TextChanged
        If Not smnuFinderWord.Checked Then Exit Sub
        If Val(txtChannelCounterInputMcpplus.Text) < MCPPLUS_MINCH Then txtChannelCounterInputMcpplus.Text = MCPPLUS_MINCH
        If Val(txtChannelCounterInputMcpplus.Text) > MCPPLUS_MAXCH Then txtChannelCounterInputMcpplus.Text = MCPPLUS_MAXCH

        If Me.IsHandleCreated Then
            Call UpdateResultCounterInputMcpplus(Val(txtCounterInputMcpplus.Text), Val(txtChannelCounterInputMcpplus.Text))
        End If
    End Sub


    'The output MCP+
    Private Sub txtOutputMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtOutputMcpplus.Enter
        txtOutputMcpplus.SelectAll()
    End Sub
    Private Sub txtOutputMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtOutputMcpplus.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
    End Sub
    Private Sub txtOutputMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles txtOutputMcpplus.MouseDown
        txtOutputMcpplus.SelectAll()
    End Sub
    Private Sub txtOutputMcpplus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtOutputMcpplus.TextChanged
        If Not smnuFinderWord.Checked Then Exit Sub
        If Val(txtOutputMcpplus.Text) < MCPPLUS_MINADD Then txtOutputMcpplus.Text = MCPPLUS_MINADD
        If Val(txtOutputMcpplus.Text) > MCPPLUS_MAXADD _
        Then txtOutputMcpplus.Text = MCPPLUS_MAXADD

        If Me.IsHandleCreated Then
            ' Like the digital input, the MCP+ output result needs only the address.
            Call UpdateResultOutputMcpplus(Val(txtOutputMcpplus.Text))
        End If
    End Sub

    'The virtual MCP+
    Private Sub txtVirtualMcpplus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtVirtualMcpplus.Enter
        ' The virtual MCP+ box gets the same select-all and digit-filter handlers as the other
        ' boxes. tabDevice_Click refreshes its result with 0 for both extra arguments.
        txtVirtualMcpplus.SelectAll()
    End Sub
    Private Sub txtVirtualMcpplus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtVirtualMcpplus.KeyPress
        If Not InputDigit(Asc(e.KeyChar)) Then e.Handled = True
    End Sub
    Private Sub txtVirtualMcpplus_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles txtVirtualMcpplus.MouseDown
        txtVirtualMcpplus.SelectAll()
    End Sub
#End Region

End Class
