Imports Xunit

Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub ShowsMcpxtTabComputedInWordMode()
        ' At start the title holds "Ver", tpgMcpxt is selected in word mode, input point 1 gives
        ' word 0001 and output gives 513 (0201).
        Assert.Contains("Ver", Form.Text)
        Assert.Same(Form.tpgMcpxt, Form.tabDevice.SelectedTab)
        Assert.True(Form.smnuFinderWord.Checked)
        Assert.Equal("1", Form.txtDecWordInputMcpxt.Text)
        Assert.Equal("0001", Form.txtHexWordInputMcpxt.Text)
        Assert.Equal("513", Form.txtDecWordOutputMcpxt.Text)
        Assert.Equal("0201", Form.txtHexWordOutputMcpxt.Text)
    End Sub
End Class
