<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts the program anew the way its Main does, My.Application.Run, on a thread of
''' its own, and works on the window that it shows there: Form1's default instance.
''' </summary>
Public MustInherit Class ProgramTest
    Private Shared Program As Thread
    Protected Shared Window As CoverUp.Form1

    Sub New()
        If Running() Then
            Window.BeginInvoke(New Action(AddressOf Window.Dispose))
            Program.Join(5000)
        End If
        Start()
    End Sub

    Protected Sub Start()
        Program = New Thread(Sub() Global.CoverUp.My.MyProject.Application.Run(New String() {})) With {.IsBackground = True}
        Program.SetApartmentState(ApartmentState.STA)
        Program.Start()
        WaitFor(Function()
                    Window = Application.OpenForms.OfType(Of CoverUp.Form1)().FirstOrDefault(Function(f) f.Visible)
                    Return Window IsNot Nothing
                End Function)
    End Sub

    Protected Function Running() As Boolean
        Return Program IsNot Nothing AndAlso Program.IsAlive
    End Function

    ''' <summary>Runs work on the program's thread and waits for it.</summary>
    Protected Function Ui(Of T)(work As Func(Of T)) As T
        Return CType(Window.Invoke(work), T)
    End Function

    Protected Sub Ui(work As Action)
        Window.Invoke(work)
    End Sub

    ''' <summary>A click that opens a modal window: the program's thread goes on in its loop.</summary>
    Protected Sub Click(item As ToolStripItem)
        Window.BeginInvoke(New Action(AddressOf item.PerformClick))
    End Sub

    ''' <summary>Waits until the program shows a window of type T (titled title, if given) and returns it.</summary>
    Protected Function Shown(Of T As Form)(Optional title As String = Nothing) As T
        Dim found As T = Nothing
        WaitFor(Function()
                    found = Ui(Function() Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso (title Is Nothing OrElse f.Text = title)))
                    Return found IsNot Nothing
                End Function)
        Return found
    End Function

    ''' <summary>
    ''' Answers the dialog or message box titled title as a user would: types fileName, if given,
    ''' into the file name box, presses button and waits until the box is gone.
    ''' </summary>
    Protected Sub Answer(title As String, button As String, Optional fileName As String = Nothing)
        Dim box = Shown(Of Form)(title)
        Ui(Sub()
               Dim all = Controls(box)
               If fileName IsNot Nothing Then
                   Dim label = all.First(Function(c) c.Text = "File name:")
                   all.OfType(Of ComboBox)().First(Function(c) c.Top < label.Bottom AndAlso c.Bottom > label.Top).Text = fileName
               End If
               all.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
           End Sub)
        WaitFor(Function() Not Ui(Function() box.Visible))
    End Sub

    Private Shared Function Controls(parent As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each child As Control In parent.Controls
            all.Add(child)
            all.AddRange(Controls(child))
        Next
        Return all
    End Function

    ''' <summary>
    ''' Presses on handle with the cursor on its middle, moves the cursor to target, lets Timer1
    ''' tick and releases.
    ''' </summary>
    Protected Sub Drag(handle As Control, target As Point)
        Ui(Sub()
               Cursor.Position = handle.PointToScreen(New Point(handle.Width \ 2, handle.Height \ 2))
               Mouse(handle, "OnMouseDown")
               Cursor.Position = target
           End Sub)
        Thread.Sleep(300)
        Ui(Sub() Mouse(handle, "OnMouseUp"))
    End Sub

    Private Shared Sub Mouse(handle As Control, raise As String)
        GetType(Control).GetMethod(raise, BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(handle, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
    End Sub

    Protected Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline = Date.Now.AddSeconds(10)
        Do Until condition()
            If Date.Now > deadline Then Throw New TimeoutException()
            Thread.Sleep(20)
        Loop
    End Sub
End Class
