Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' The default frmWordFinder instance belongs to its thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test the program's default frmWordFinder instance, shown as the program shows it,
''' and disposes it afterwards so that the next test starts from a new one.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Form As frmWordFinder

    Protected Sub New()
        Form = Global.WordFinder.My.MyProject.Forms.frmWordFinder
        Form.Show()
    End Sub

    ''' <summary>The texts of the given boxes, joined by spaces.</summary>
    Protected Shared Function Texts(ByVal ParamArray boxes As TextBox()) As String
        Return String.Join(" ", Array.ConvertAll(boxes, Function(b) b.Text))
    End Function

    ''' <summary>The values of the given grid cells (column, row pairs), joined by spaces.</summary>
    Protected Shared Function Cells(ByVal grid As DataGridView, ByVal ParamArray columnRow As Integer()) As String
        Dim values As New List(Of String)
        For i As Integer = 0 To columnRow.Length - 1 Step 2
            values.Add(CStr(grid.Item(columnRow(i), columnRow(i + 1)).Value))
        Next
        Return String.Join(" ", values)
    End Function

    ''' <summary>Raises a control's event through its protected On method, e.g. OnLostFocus as
    ''' leaving a box does, or OnClick as a mouse click does.</summary>
    Protected Shared Sub Raise(ByVal target As Control, ByVal onMethod As String)
        GetType(Control).GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Selects a tab and clicks the tab strip, as a user does.</summary>
    Protected Sub ClickTab(ByVal page As TabPage)
        Form.tabDevice.SelectedTab = page
        Raise(Form.tabDevice, "OnClick")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Global.WordFinder.My.MyProject.Forms.frmWordFinder = Nothing
    End Sub
End Class
