Imports System.Reflection
Imports PRIRIDEX.My

' Each test starts PRIRIDEX's forms in a fresh working folder, with the run count at zero, and
' closes every form it left open.
Public MustInherit Class Shell
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(Path.Combine(Folder, "Apps"))
        Environment.CurrentDirectory = Folder
        MySettings.Default.times = 0
        MySettings.Default.appSelected = ""
    End Sub

    Friend ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    ' Raises a control's event as Windows Forms does, through its protected On... method.
    Protected Shared Sub Raise(ByVal target As Object, ByVal handler As String, ByVal e As EventArgs)
        target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    ' Clicks a tile where the tile control shows it.
    Protected Shared Sub ClickTile(ByVal control As DevExpress.XtraEditors.TileControl, ByVal item As DevExpress.XtraEditors.TileItem)
        Raise(control, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))
        Dim center As Point = item.Bounds.Location + New Size(item.Bounds.Width \ 2, item.Bounds.Height \ 2)
        Raise(control, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, center.X, center.Y, 0))
    End Sub

    ' The window manager answers a change of window state in its own time.
    Protected Shared Function Eventually(ByVal condition As Func(Of Boolean)) As Boolean
        Dim waited As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        While Not condition() AndAlso waited.Elapsed.TotalSeconds < 10
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While
        Return condition()
    End Function

    Protected Shared Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each openForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            openForm.Close()
            openForm.Dispose()
        Next
        Environment.CurrentDirectory = Path.GetTempPath()
        Environment.SetEnvironmentVariable("XDG_PICTURES_DIR", Nothing)
        Directory.Delete(Folder, True)
    End Sub
End Class
