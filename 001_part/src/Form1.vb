Imports System.Data.OleDb
Public Class Form1
    Private oOriginalRegion As System.Drawing.Region = Nothing
    Private bFormDragging As Boolean = False
    ''' <summary>
    ''' Client-area point where the drag began; MouseMove subtracts it so the form keeps the same
    ''' offset under the cursor.
    ''' </summary>
    Private oPointClicked As System.Drawing.Point

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub 登陆窗体_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        bFormDragging = False
    End Sub

    ''' <summary>
    ''' While a drag is active, each mouse move repositions the form, and MouseUp stops this by
    ''' clearing bFormDragging.
    ''' </summary>
    Private Sub 登陆窗体_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        If bFormDragging = True Then
            Dim oPointCurrentScreenPos As Point = Me.PointToScreen(New Point(e.X, e.Y))
            ' The offset also subtracts caption height and border height to move from the client
            ' origin to the window's top edge. For example, cursor at screen (300,200), click
            ' (10,5), caption 23, border 1 gives location (290,171).
            oPointCurrentScreenPos.Offset(oPointClicked.X * -1, (oPointClicked.Y + SystemInformation.CaptionHeight +
            SystemInformation.BorderSize.Height) * -1)
            Me.Location = oPointCurrentScreenPos
        End If


    End Sub

    Private Sub ReflectionImage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReflectionImage1.Click

        登陆模块.用户登陆进程()

    End Sub

    Private Sub 登陆窗体_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        bFormDragging = True
        oPointClicked = New Point(e.X, e.Y)


    End Sub

    ''' <summary>
    ''' Runs the same login routine as ReflectionImage1.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click

        登陆模块.用户登陆进程()

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Ends this thread's message loop, then asks every application message loop to close.
        System.Windows.Forms.Application.ExitThread()
        System.Windows.Forms.Application.[Exit]()

    End Sub


End Class
