' One window at a time: the program's default instance and its module-level values are shared.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the main window as the program's start does, through its default instance, and closes
''' it after each test.
''' </summary>
Public MustInherit Class WindowTest
    Implements IDisposable

    Protected ReadOnly w As Form_Nitrox = Global.Recreational_Nitrox_Calculator.My.MyProject.Forms.Form_Nitrox

    Protected Sub New()
        w.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not w.IsDisposed Then w.Close()
    End Sub

    Protected Function UnitLabels() As String()
        Return {w.Label_units1.Text, w.Label_units2.Text, w.Label_units3.Text, w.Label_units4.Text, w.Label_units5.Text, w.Label_units6.Text}
    End Function

    ''' <summary>
    ''' Runs click; the modal window that it opens is handed to look, which must close it.
    ''' </summary>
    Protected Sub OnModal(ByVal click As Action, ByVal look As Action(Of Form))
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms
                                           If f IsNot w Then
                                               timer.Stop()
                                               look(f)
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            click()
        End Using
    End Sub

    ''' <summary>
    ''' Runs click and returns the caption of the message box that it opens, closing the box.
    ''' </summary>
    Protected Function MessageCaption(ByVal click As Action) As String
        Dim caption As String = Nothing
        OnModal(click, Sub(box)
                           caption = box.Text
                           box.Close()
                       End Sub)
        Return caption
    End Function

    ''' <summary>
    ''' Raises an input event (OnKeyPress, OnMouseDown, ...) on a control as the user's action would.
    ''' </summary>
    Protected Shared Sub Raise(ByVal control As Control, ByVal name As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {args})
    End Sub
End Class
