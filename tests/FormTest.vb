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

    ''' <summary>Raises LostFocus on a box, as leaving it does.</summary>
    Protected Shared Sub Leave(ByVal box As Control)
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, New Object() {EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Global.WordFinder.My.MyProject.Forms.frmWordFinder = Nothing
    End Sub
End Class
