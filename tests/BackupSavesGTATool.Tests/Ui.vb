Imports System.Reflection

' Mono's Windows Forms and GDI+ abort when forms are driven from two threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms the way a click or a dialog would, on the test's own thread.
''' </summary>
Friend Module Ui

    Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' A shown Form1, with the working folder set to a new one so that the C:\BackUpSaves
    ''' folders that Form1_Load makes land there.
    ''' </summary>
    Function ShownForm1() As Form1
        Directory.SetCurrentDirectory(NewFolder())
        Dim panel As New Form1()
        panel.Show()
        Application.DoEvents()
        Return panel
    End Function

    ''' <summary>
    ''' Calls the protected method that raises the control's event, as a user's click does.
    ''' </summary>
    Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {e.GetType()}, Nothing).Invoke(target, New Object() {e})
    End Sub

    Sub ClickLink(ByVal link As LinkLabel)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    ''' <summary>
    ''' Hands Enter to the control as its window does with a typed key, previews included.
    ''' </summary>
    Sub PressEnter(ByVal box As Control)
        Dim key As Message = Message.Create(box.Handle, &H102, New IntPtr(13), IntPtr.Zero)
        GetType(Control).GetMethod("ProcessKeyMessage", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, New Object() {key})
    End Sub

    ''' <summary>
    ''' Runs open, which shows a modal dialog, and hands the dialog to use while it is open;
    ''' returns the dialog, closed, or Nothing when none opened.
    ''' </summary>
    Function WithDialog(ByVal open As Action, ByVal use As Action(Of Form)) As Form
        Dim dialog As Form = Nothing
        Dim failure As Exception = Nothing
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                                   If dialog Is Nothing Then Return
                                   timer.Stop()
                                   Try
                                       use(dialog)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   If dialog.Visible Then dialog.Close()
                               End Sub
        timer.Start()
        open()
        timer.Dispose()
        If failure IsNot Nothing Then Throw failure
        Return dialog
    End Function
End Module

''' <summary>
''' Disposes the forms that a test opened, so that none is left to Mono's finalizer.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
    End Sub
End Class
