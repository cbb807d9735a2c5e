''' <summary>
''' A borderless-style window whose user can set or clear a background image, open a text dialog,
''' pin it above other windows, and choose whether closing only minimizes it. Resizing and moving
''' are done by hand: each edge label or corner picture box sets SizeMode on MouseDown, saves the
''' form's starting bounds into the *WCed fields when its edge must stay anchored, and starts
''' Timer1. On every tick, Timer1_Tick reads the screen cursor and recomputes the bounds for the
''' current SizeMode. MouseUp on that same control stops the timer, ending the drag.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' When True, FormClosing lets the close go ahead even if minimize-on-exit is checked; only the
    ''' two explicit close handlers set it.
    ''' </summary>
    Dim ForceClose As Boolean = False
    Private Sub SetBackgroundImageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetBackgroundImageToolStripMenuItem.Click

        Try 'Show the Set Image File Dialog
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                'Make set image file to the user's chosen image
                Dim OldImage As System.Drawing.Image = Me.BackgroundImage
                Me.BackgroundImage = New System.Drawing.Bitmap(OpenFileDialog1.FileName)
                If OldImage IsNot Nothing Then OldImage.Dispose()
            End If

        Catch ex As Exception 'If there is an error, show message box with error
            MessageBox.Show("ERROR", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SetBackgroundTextToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetBackgroundTextToolStripMenuItem.Click

        ' Modal, so this handler returns only once the text dialog is closed.
        SetText.ShowDialog()

    End Sub

    Private Sub ClearImageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearImageToolStripMenuItem.Click

        ' The image is detached before disposal for the same reason as in the set-image handler;
        ' on an already empty background nothing is disposed.
        Dim OldImage As System.Drawing.Image = Me.BackgroundImage
        Me.BackgroundImage = Nothing
        If OldImage IsNot Nothing Then OldImage.Dispose()

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click

        ' The button's current Checked state drives its icon, its caption and whether the form
        ' stays above other windows.
        If ToolStripButton1.Checked = True Then
            ToolStripButton1.Image = My.Resources._1On_SMALL
            ToolStripButton1.Text = "Enabled"
            Me.TopMost = True
        Else
            ToolStripButton1.Image = My.Resources._2Off_2_SMALL
            ToolStripButton1.Text = "Disabled"
            Me.TopMost = False
        End If

    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If ForceClose = False Then
            If MinimizeWhenExitedToolStripMenuItem.Checked = True Then
                ' Cancelling turns the close into a minimize, so the process keeps running until a
                ' forced close.
                e.Cancel = True
                Me.WindowState = FormWindowState.Minimized
            End If
        End If

    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click

        ' The flag must be set before Close so FormClosing lets this close through.
        ForceClose = True
        Me.Close()
    End Sub

    Private Sub ForceCloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ForceCloseToolStripMenuItem.Click

        ForceClose = True
        Me.Close()

    End Sub
    ''' <summary>
    ''' The drag kind read by Timer1_Tick, one of "top", "bottom", "left", "right", the four corner
    ''' names, or "all" for moving.
    ''' </summary>
    Dim SizeMode As String
    ''' <summary>
    ''' HeightWCed/TopWCed and WidthWCed/LeftWCed hold the form's bounds at MouseDown, used to keep
    ''' the opposite edge fixed while dragging.
    ''' </summary>
    Dim HeightWCed As Integer
    Dim TopWCed As Integer

    Private Sub Label2_MouseDown(sender As Object, e As MouseEventArgs) Handles Label2.MouseDown
        SizeMode = "top"
        ' Top-edge dragging needs the starting bottom edge (Top + Height), so both values are
        ' captured here.
        HeightWCed = Me.Height
        TopWCed = Me.Top
        Timer1.Start()
    End Sub

    Private Sub Label2_MouseUp(sender As Object, e As MouseEventArgs) Handles Label2.MouseUp
        Timer1.Stop()
    End Sub
    Dim WidthWCed As Integer
    Dim LeftWCed As Integer

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        If SizeMode = "top" Then
            ' Substituting Top into the next line gives Height = HeightWCed + TopWCed - Top,
            ' keeping the bottom edge fixed; with start Top 100, Height 400 and cursor Y 200, Top
            ' becomes 142 and Height 358, still ending at 500.
            Me.Top = Windows.Forms.Cursor.Position.Y - 58
            Me.Height = Windows.Forms.Cursor.Position.Y + ((Me.Top * -2) + HeightWCed + TopWCed - 58)
        ElseIf SizeMode = "bottom" Then
            ' Bottom and right drags need no saved values, because Top or Left stays where it is
            ' and only the size follows the cursor.
            Me.Height = Windows.Forms.Cursor.Position.Y - Me.Top + 10
        ElseIf SizeMode = "left" Then
            Me.Left = Windows.Forms.Cursor.Position.X - 10
            ' Likewise reduces to Width = WidthWCed + LeftWCed - Left, so the right edge stays
            ' where it was at MouseDown.
            Me.Width = Windows.Forms.Cursor.Position.X + ((Me.Left * -2) + WidthWCed + LeftWCed - 10)
        ElseIf SizeMode = "right" Then
            Me.Width = Windows.Forms.Cursor.Position.X - Me.Left + 10
        ElseIf SizeMode = "top-right" Then
            ' Corner modes combine the edge formulas with a 30 or 78 pixel cursor offset instead
            ' of 10 or 58.
            Me.Width = Windows.Forms.Cursor.Position.X - Me.Left + 30
            Me.Top = Windows.Forms.Cursor.Position.Y - 78
            Me.Height = Windows.Forms.Cursor.Position.Y + ((Me.Top * -2) + HeightWCed + TopWCed - 78)
        ElseIf SizeMode = "top-left" Then
            Me.Left = Windows.Forms.Cursor.Position.X - 30
            Me.Width = Windows.Forms.Cursor.Position.X + ((Me.Left * -2) + WidthWCed + LeftWCed - 30)

            Me.Top = Windows.Forms.Cursor.Position.Y - 78
            Me.Height = Windows.Forms.Cursor.Position.Y + ((Me.Top * -2) + HeightWCed + TopWCed - 78)
        ElseIf SizeMode = "bottom-left" Then
            Me.Left = Windows.Forms.Cursor.Position.X - 30
            Me.Width = Windows.Forms.Cursor.Position.X + ((Me.Left * -2) + WidthWCed + LeftWCed - 30)

            Me.Height = Windows.Forms.Cursor.Position.Y - Me.Top + 30
        ElseIf SizeMode = "bottom-right" Then
            Me.Width = Windows.Forms.Cursor.Position.X - Me.Left + 30
            Me.Height = Windows.Forms.Cursor.Position.Y - Me.Top + 30
        ElseIf SizeMode = "all" Then
            ' The offset is how far the cursor was from the form's top-left corner at MouseDown;
            ' with cursor (300,250) and form (200,200) it is (100,50), so cursor (400,260) puts
            ' the form at (300,210).
            Dim OffsetX As Integer = CurXWCed - LeftWCed
            Dim OffsetY As Integer = CurYWCed - TopWCed

            Me.Top = Windows.Forms.Cursor.Position.Y - OffsetY
            Me.Left = Windows.Forms.Cursor.Position.X - OffsetX
        End If

    End Sub

    Private Sub Label3_MouseDown(sender As Object, e As MouseEventArgs) Handles Label3.MouseDown
        SizeMode = "bottom"
        Timer1.Start()
    End Sub

    Private Sub Label3_MouseUp(sender As Object, e As MouseEventArgs) Handles Label3.MouseUp
        Timer1.Stop()
    End Sub

    Private Sub Label4_MouseDown(sender As Object, e As MouseEventArgs) Handles Label4.MouseDown
        SizeMode = "left"
        WidthWCed = Me.Width
        LeftWCed = Me.Left
        Timer1.Start()
    End Sub

    Private Sub Label4_MouseUp(sender As Object, e As MouseEventArgs) Handles Label4.MouseUp
        Timer1.Stop()
    End Sub

    Private Sub Label5_MouseDown(sender As Object, e As MouseEventArgs) Handles Label5.MouseDown
        SizeMode = "right"
        Timer1.Start()
    End Sub

    Private Sub Label5_MouseUp(sender As Object, e As MouseEventArgs) Handles Label5.MouseUp
        Timer1.Stop()
    End Sub

    Private Sub EasySizingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EasySizingToolStripMenuItem.Click

        ' All eight resize handles appear or disappear together, and Label1 shows the move cursor
        ' only while easy sizing is on.
        If EasySizingToolStripMenuItem.Checked Then
            Label2.Visible = True
            Label3.Visible = True
            Label4.Visible = True
            Label5.Visible = True
            PictureBox1.Visible = True
            PictureBox2.Visible = True
            PictureBox3.Visible = True
            PictureBox4.Visible = True
            Label1.Cursor = Cursors.SizeAll
        Else
            Label2.Visible = False
            Label3.Visible = False
            Label4.Visible = False
            Label5.Visible = False
            PictureBox1.Visible = False
            PictureBox2.Visible = False
            PictureBox3.Visible = False
            PictureBox4.Visible = False
            Label1.Cursor = Cursors.Default
        End If


    End Sub

    Private Sub PictureBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown
        'Corner Resizing: TopRight
        SizeMode = "top-right"
        ' Only the bottom edge needs anchoring for this corner, because the width grows from the
        ' current Left.
        HeightWCed = Me.Height
        TopWCed = Me.Top
        Timer1.Start()
    End Sub

    Private Sub PictureBox1_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseUp
        Timer1.Stop()
    End Sub

    Private Sub PictureBox2_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox2.MouseDown
        SizeMode = "top-left"
        ' This corner moves both Left and Top, so both anchors are captured.
        WidthWCed = Me.Width
        LeftWCed = Me.Left
        HeightWCed = Me.Height
        TopWCed = Me.Top
        Timer1.Start()
    End Sub

    Private Sub PictureBox2_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox2.MouseUp
        Timer1.Stop()
    End Sub

    Private Sub PictureBox3_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox3.MouseDown
        SizeMode = "bottom-left"
        ' Only the right edge needs anchoring here, because the height grows from the current Top.
        WidthWCed = Me.Width
        LeftWCed = Me.Left
        Timer1.Start()
    End Sub

    Private Sub PictureBox3_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox3.MouseUp
        Timer1.Stop()
    End Sub

    Private Sub PictureBox4_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox4.MouseDown
        SizeMode = "bottom-right"
        Timer1.Start()
    End Sub

    Private Sub PictureBox4_MouseUp(sender As Object, e As MouseEventArgs) Handles PictureBox4.MouseUp
        Timer1.Stop()
    End Sub
    Dim CurXWCed As Integer
    Dim CurYWCed As Integer
    Private Sub Label1_MouseDown(sender As Object, e As MouseEventArgs) Handles Label1.MouseDown
        'SizeMode: Moving whole form, not resizing
        If EasySizingToolStripMenuItem.Checked = True Then
            SizeMode = "all"
            ' The cursor and form positions are saved together so Timer1_Tick can keep their
            ' offset constant.
            CurXWCed = Windows.Forms.Cursor.Position.X
            CurYWCed = Windows.Forms.Cursor.Position.Y
            TopWCed = Me.Top
            LeftWCed = Me.Left
            Timer1.Start()
        End If
    End Sub

    Private Sub Label1_MouseUp(sender As Object, e As MouseEventArgs) Handles Label1.MouseUp
        Timer1.Stop()
    End Sub


End Class
