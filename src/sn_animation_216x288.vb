Public Class sn_animation_216x288

    Public local_pic As Image
    Private local_pic_stream As System.IO.Stream
    ''' <summary>
    ''' Set before showing the form. Load opens the resource "ZenraRen.&lt;name&gt;.gif", and an
    ''' unknown name gives no stream.
    ''' </summary>
    Public local_pic_name As String

    Public Sub AnimateImage()
        System.Drawing.ImageAnimator.Animate(local_pic, New EventHandler(AddressOf Me.onFrameChanged))
    End Sub

    Private Sub onFrameChanged(ByVal sender As Object, ByVal e As EventArgs)
    End Sub


    Private Sub sn_animation_216x288_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Fixes flickering for animations
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.DoubleBuffer Or ControlStyles.UserPaint, True)
        Me.UpdateStyles()

        ' Use the Assembly object to convert The resource Into a stream.
        local_pic_stream = Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("ZenraRen." & local_pic_name & ".gif")

        ' Open The GIF file And get the image from the stream.
        local_pic = System.Drawing.Image.FromStream(local_pic_stream)

        currentlyAnimating = False
        ' Runs only after the image is loaded. The stream stays open because an image read with
        ' FromStream needs it while in use.
        AnimateImage()
        tmr_216x288.Enabled = True
        tmr_216x288.Start()

    End Sub

    Private Sub sn_animation_216x288_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' The client area is 216x310: 288 picture rows sit above the 22-pixel status strip.
        e.Graphics.DrawImage(Me.local_pic, New Point(0, 0))
    End Sub

    Private currentlyAnimating As Boolean = False

    Private Sub sn_animation_216x288_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        System.Drawing.ImageAnimator.StopAnimate(local_pic, New EventHandler(AddressOf Me.onFrameChanged))
        local_pic.Dispose()
        local_pic_stream.Dispose()
    End Sub

    ''' <summary>
    ''' The interval is left at the 100 ms default, so the shown frame changes at most ten times a
    ''' second.
    ''' </summary>
    Private Sub tmr_216x288_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr_216x288.Tick
        System.Drawing.ImageAnimator.UpdateFrames(local_pic)
        Using l_graphics As Graphics = Me.CreateGraphics
            l_graphics.DrawImage(local_pic, New Point(0, 0))
        End Using
        Me.Invalidate()
    End Sub
End Class
