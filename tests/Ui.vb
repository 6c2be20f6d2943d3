<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own windows: its default instances, through which the forms call each
''' other, and the mouse events that its picture-box tiles handle.
''' </summary>
Module Ui
    ReadOnly Property Forms As Blizky_vychod.My.MyProject.MyForms
        Get
            Return Blizky_vychod.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The main menu, shown as the program starts it.</summary>
    Function ShowMenu() As Base
        Forms.Base.Show()
        Return Forms.Base
    End Function

    ''' <summary>Raises a control's protected event method, such as OnClick or OnMouseLeave.</summary>
    Sub Raise(control As Control, method As String, Optional e As EventArgs = Nothing)
        If e Is Nothing Then e = EventArgs.Empty
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    Sub Hover(control As Control)
        Raise(control, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
    End Sub

    Function Field(owner As Object, name As String) As FieldInfo
        Return owner.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
    End Function

    ''' <summary>Lets the program's timers run until the condition holds or the time is up.</summary>
    Function WaitFor(condition As Func(Of Boolean), milliseconds As Integer) As Boolean
        Dim clock = Stopwatch.StartNew()
        Do Until condition() OrElse clock.ElapsedMilliseconds > milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return condition()
    End Function
End Module
