''' <summary>
''' Exercises the CoverUp window end to end through the ProgramTest base, which starts the program
''' on its own STA thread before each test and exposes its Form1 default instance as Window. Each
''' class covers one area: startup state, background image, background text, toolbar and settings,
''' and mouse sizing and moving. Work that touches controls goes through Ui so it runs on the
''' program's thread. Clicks that open a modal dialog go through Click instead, and Answer or Shown
''' then operate the dialog. Drag presses a handle at its middle, moves the cursor to a target and
''' releases after a pause.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Sub Main_form_is_Form1s_default_instance_with_its_controls()
        Ui(Sub()
               ' Tying Form1's default instance to both the application's main form and the window
               ' the base class found shows the test drives the same window the program started
               ' with.
               Assert.Same(Global.CoverUp.My.MyProject.Forms.Form1, Global.CoverUp.My.MyProject.Application.ApplicationContext.MainForm)
               Assert.Same(Global.CoverUp.My.MyProject.Forms.Form1, Window)
               Assert.Equal("CoverUp", Window.Text)
               Assert.Equal("CoverUp", Window.Label1.Text)
               ' The toolbar items are compared by text in this exact order, so reordering or
               ' renaming a button fails the test.
               Assert.Equal({"Menu", "Force Close", "Enabled", "Settings"}, Window.ToolStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
               Assert.All(EdgeAndCornerHandles(Window), Sub(h) Assert.True(h.Visible))
               Assert.True(Window.TopMost)
           End Sub)
    End Sub

    ''' <summary>
    ''' Returns the four edge labels and four corner pictures that act as resize handles; it is
    ''' shared so ToolbarAndSettingsTests can check their visibility too.
    ''' </summary>
    Friend Shared Function EdgeAndCornerHandles(w As CoverUp.Form1) As Control()
        Return {w.Label2, w.Label3, w.Label4, w.Label5, w.PictureBox1, w.PictureBox2, w.PictureBox3, w.PictureBox4}
    End Function
End Class

Public Class BackgroundImageTests
    Inherits ProgramTest

    Private Const Title = "Set Background Image"

    <Fact>
    Sub Chosen_picture_becomes_the_stretched_background_and_Cancel_changes_nothing()
        ' Appending .png to the temporary name gives a new path, which the 3×2 bitmap is then
        ' saved to.
        Dim file = IO.Path.GetTempFileName() & ".png"
        Using picture As New Bitmap(3, 2)
            picture.Save(file, Imaging.ImageFormat.Png)
        End Using
        ' Click posts the menu click with BeginInvoke because the open-file dialog is modal, and a
        ' blocking Invoke would not return until it closed.
        Click(Window.SetBackgroundImageToolStripMenuItem)
        Answer(Title, "Open", file)
        Dim chosen = Ui(Function() Window.BackgroundImage)
        ' Checking the size, 3×2, shows the loaded picture came from the chosen file.
        Assert.Equal(New Size(3, 2), chosen.Size)
        Assert.Equal(ImageLayout.Stretch, Window.BackgroundImageLayout)
        Click(Window.SetBackgroundImageToolStripMenuItem)
        Answer(Title, "Cancel")
        ' Same instance, not just equal size, proves Cancel left the background untouched.
        Assert.Same(chosen, Ui(Function() Window.BackgroundImage))
    End Sub

    <Fact>
    Sub Not_an_image_shows_ERROR_and_the_background_stays()
        Dim file = IO.Path.GetTempFileName() & ".png"
        ' Text under a .png name gets past the dialog but cannot be loaded as an image, which
        ' should raise the ERROR message box.
        IO.File.WriteAllText(file, "not a picture")
        Dim before As New Bitmap(1, 1)
        Ui(Sub() Window.BackgroundImage = before)
        Click(Window.SetBackgroundImageToolStripMenuItem)
        Answer(Title, "Open", file)
        Answer("ERROR", "OK")
        Assert.Same(before, Ui(Function() Window.BackgroundImage))
    End Sub

    <Fact>
    Sub Clear_Image_removes_the_picture()
        Ui(Sub()
               Window.BackgroundImage = New Bitmap(1, 1)
               Window.ClearImageToolStripMenuItem.PerformClick()
               Assert.Null(Window.BackgroundImage)
           End Sub)
    End Sub
End Class

Public Class BackgroundTextTests
    Inherits ProgramTest

    Private Function Dialog() As CoverUp.SetText
        Click(Window.SetBackgroundTextToolStripMenuItem)
        ' Waits until a visible SetText window appears and returns it for the test to operate.
        Return Shown(Of CoverUp.SetText)()
    End Function

    <Fact>
    Sub Set_Text_writes_the_box_onto_the_shown_windows_label()
        Dim box = Dialog()
        Ui(Sub()
               ' The box opens holding the label's current text, "CoverUp" at startup.
               Assert.Equal("CoverUp", box.TextBox1.Text)
               box.TextBox1.Text = "Covered"
               box.Button1.PerformClick()
           End Sub)
        ' The label is read only after the dialog has closed, so the check sees the text Set Text
        ' wrote.
        WaitFor(Function() Not Ui(Function() box.Visible))
        Assert.Equal("Covered", Ui(Function() Window.Label1.Text))
    End Sub

    <Fact>
    Sub Paste_takes_the_clipboard_and_an_empty_box_blanks_the_label()
        ' Clipboard access runs on the program's thread because Windows Forms clipboard calls need
        ' an STA thread.
        Ui(Sub() Clipboard.SetText("from the clipboard"))
        Dim box = Dialog()
        Ui(Sub()
               ' Button3 empties the box and Button2 pastes the clipboard; clearing again before
               ' Set Text shows an empty box blanks the label.
               box.Button3.PerformClick()
               Assert.Equal("", box.TextBox1.Text)
               box.Button2.PerformClick()
               Assert.Equal("from the clipboard", box.TextBox1.Text)
               box.Button3.PerformClick()
               box.Button1.PerformClick()
           End Sub)
        WaitFor(Function() Not Ui(Function() box.Visible))
        Assert.Equal("", Ui(Function() Window.Label1.Text))
    End Sub
End Class

Public Class ToolbarAndSettingsTests
    Inherits ProgramTest

    <Fact>
    Sub Enabled_toggle_switches_text_image_and_TopMost()
        Ui(Sub()
               Dim toggle = Window.ToolStripButton1
               toggle.PerformClick()
               Assert.Equal("Disabled", toggle.Text)
               ' Images are compared by size against the resource pictures, not by instance.
               Assert.Equal(Global.CoverUp.My.Resources._2Off_2_SMALL.Size, toggle.Image.Size)
               Assert.False(Window.TopMost)
               toggle.PerformClick()
               Assert.Equal("Enabled", toggle.Text)
               Assert.Equal(Global.CoverUp.My.Resources._1On_SMALL.Size, toggle.Image.Size)
               Assert.True(Window.TopMost)
           End Sub)
    End Sub

    <Fact>
    Sub Closing_minimizes_while_Minimize_when_Exited_is_checked_and_ends_the_program_once_unchecked()
        ' With Minimize when Exited checked at startup, Close leaves the program running and only
        ' minimizes the window.
        Ui(Sub() Window.Close())
        WaitFor(Function() Ui(Function() Window.WindowState = FormWindowState.Minimized))
        Assert.True(Running())
        ' Unchecking the option makes the next Close end the program's thread.
        Ui(Sub() Window.MinimizeWhenExitedToolStripMenuItem.PerformClick())
        Ui(Sub() Window.Close())
        WaitFor(Function() Not Running())
    End Sub

    <Fact>
    Sub Force_Close_button_and_menu_end_the_program_while_Minimize_when_Exited_is_checked()
        Ui(Sub() Window.ToolStripButton2.PerformClick())
        WaitFor(Function() Not Running())
        ' The first Force Close ended the program, so it is started again to test the menu item.
        Start()
        Ui(Sub() Window.ForceCloseToolStripMenuItem.PerformClick())
        WaitFor(Function() Not Running())
    End Sub

    <Fact>
    Sub Easy_Sizing_off_hides_the_handles_and_the_label_no_longer_moves_the_window()
        Ui(Sub() Window.EasySizingToolStripMenuItem.PerformClick())
        Ui(Sub()
               Assert.All(StartTests.EdgeAndCornerHandles(Window), Sub(h) Assert.False(h.Visible))
               Assert.Equal(Cursors.Default, Window.Label1.Cursor)
           End Sub)
        Dim before = Ui(Function() Window.Location)
        ' The drag aims 300 right and 200 down; the window must stay put while Easy Sizing is off.
        Drag(Window.Label1, before + New Size(300, 200))
        Assert.Equal(before, Ui(Function() Window.Location))
        Ui(Sub()
               Window.EasySizingToolStripMenuItem.PerformClick()
               Assert.All(StartTests.EdgeAndCornerHandles(Window), Sub(h) Assert.True(h.Visible))
               Assert.Equal(Cursors.SizeAll, Window.Label1.Cursor)
           End Sub)
    End Sub
End Class

Public Class SizingTests
    Inherits ProgramTest

    Private Function Bounds() As Rectangle
        Return Ui(Function() Window.Bounds)
    End Function

    ''' <summary>Sets the window's bounds and waits until the window manager has moved it there.</summary>
    Private Sub Place(where As Rectangle)
        Ui(Sub() Window.Bounds = where)
        ' Bounds are set on the program's thread, and the wait lasts until the client area on
        ' screen lies within the requested rectangle.
        WaitFor(Function() Ui(Function() where.Contains(Window.RectangleToScreen(Window.ClientRectangle))))
    End Sub

    <Fact>
    Sub Bottom_and_right_handles_move_their_own_edge_until_release()
        Place(New Rectangle(100, 100, 400, 400))
        Drag(Window.Label3, New Point(300, 600))
        ' The bottom follows the cursor: a release at Y 600 gives a bottom of 610, and the other
        ' edges keep their places.
        Assert.Equal(Rectangle.FromLTRB(100, 100, 500, 610), Bounds())
        Drag(Window.Label5, New Point(700, 300))
        Assert.Equal(Rectangle.FromLTRB(100, 100, 710, 610), Bounds())
        ' Moving the cursor after release and waiting 100 ms must not change the bounds, so
        ' tracking stops on mouse up.
        Ui(Sub() Cursor.Position = New Point(400, 400))
        Thread.Sleep(100)
        Assert.Equal(Rectangle.FromLTRB(100, 100, 710, 610), Bounds())
    End Sub

    <Fact>
    Sub Top_and_left_handles_keep_the_opposite_edge()
        ' The worked example in Timer1_Tick: Top 100, Height 400, cursor Y 200 give Top 142 and Height 358.
        Place(New Rectangle(100, 100, 400, 400))
        Drag(Window.Label2, New Point(300, 200))
        Assert.Equal(New Rectangle(100, 142, 400, 358), Bounds())
        Drag(Window.Label4, New Point(200, 300))
        ' Dragging the left handle to X 200 gives a left edge of 190; the right edge stays at 500
        ' and the top at 142.
        Assert.Equal(Rectangle.FromLTRB(190, 142, 500, 500), Bounds())
    End Sub

    <Fact>
    Sub Corners_move_both_of_their_edges()
        Dim start As New Rectangle(200, 150, 400, 400)
        Dim target As New Point(300, 250)
        ' Starting from 200,150 to 600,550 with the cursor at 300,250: PictureBox2 moves the left
        ' and top edges, PictureBox1 the right and top, PictureBox3 the left and bottom, and
        ' PictureBox4 the right and bottom.
        For Each corner In {
                (Window.PictureBox2, Rectangle.FromLTRB(270, 172, 600, 550)),
                (Window.PictureBox1, Rectangle.FromLTRB(200, 172, 330, 550)),
                (Window.PictureBox3, Rectangle.FromLTRB(270, 150, 600, 280)),
                (Window.PictureBox4, Rectangle.FromLTRB(200, 150, 330, 280))}
            ' Each corner starts from the same bounds so its expected rectangle does not depend on
            ' the previous drag.
            Place(start)
            Drag(corner.Item1, target)
            Assert.Equal(corner.Item2, Bounds())
        Next
    End Sub

    <Fact>
    Sub Label_moves_the_window_keeping_the_cursors_offset_until_release()
        Place(New Rectangle(100, 100, 400, 400))
        Dim grip = Ui(Function() Window.Label1.PointToScreen(New Point(Window.Label1.Width \ 2, Window.Label1.Height \ 2)))
        Drag(Window.Label1, grip + New Size(50, 60))
        ' The window moves by the cursor's offset, 50 and 60, from 100,100 to 150,160.
        Assert.Equal(New Point(150, 160), Ui(Function() Window.Location))
        Ui(Sub() Cursor.Position = grip)
        Thread.Sleep(100)
        Assert.Equal(New Point(150, 160), Ui(Function() Window.Location))
    End Sub
End Class
