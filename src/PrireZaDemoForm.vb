''' <summary>
''' Plays a blocking intro animation on the UI thread, swapping the sprite between frames held in
''' other image controls, sliding it left, revealing the year, then fading the window out. Each
''' frame change is followed by DoEvents and then a Sleep, so the change is painted even though the
''' thread stays busy. The animation starts from Load, so SetYear must be called before the label
''' appears near the end. Holding Shift alone suppresses the background sound.
''' </summary>
Public Class PrireZaDemoForm

    Private Sub PrireZaDemoForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load does not return until the animation ends, after about 6.2 seconds of sleeps in
        ' total.
        StartAnimation()
        Me.ShowInTaskbar = False
    End Sub

    Public Sub SetYear(ByVal Y As Integer)
        ' The integer is converted implicitly to text.
        yearLabel.Text = Y
    End Sub

    Public Sub StartAnimation()
        rie.Left = 260
        rie.Top = 50
        rie.Image = rie1.Image
        ' Show makes the window visible while Load is still running, so the frames that follow can
        ' be painted.
        Me.Show()
        Application.DoEvents()
        Me.Opacity = 1.0#
        Threading.Thread.Sleep(1000)

        rie.Image = rie2.Image
        Application.DoEvents()
        Threading.Thread.Sleep(200)
        rie.Image = rie1.Image
        Application.DoEvents()
        Threading.Thread.Sleep(200)
        rie.Image = rie2.Image
        Application.DoEvents()
        Threading.Thread.Sleep(200)

        ' This checks for exactly Shift, so Shift held together with another modifier still plays
        ' the sound.
        If Control.ModifierKeys <> Keys.Shift Then
            My.Computer.Audio.Play(My.Resources.andemo, AudioPlayMode.Background)
        End If

        rie.Image = rie3.Image
        rie.Left -= 35
        Application.DoEvents()
        Threading.Thread.Sleep(100)

        rie.Image = rie4.Image
        rie.Left -= 35
        Application.DoEvents()
        Threading.Thread.Sleep(100)

        rie.Image = rie5.Image
        rie.Left -= 35
        Application.DoEvents()
        Threading.Thread.Sleep(100)

        rie.Image = rie2.Image
        rie.Left -= 35
        Application.DoEvents()
        Threading.Thread.Sleep(100)

        rie.Image = rie3.Image
        rie.Left -= 35
        Application.DoEvents()
        Threading.Thread.Sleep(100)

        rie.Image = rie4.Image
        rie.Left -= 35
        Application.DoEvents()
        Threading.Thread.Sleep(100)

        rie.Image = rie5.Image
        rie.Left -= 35
        Application.DoEvents()
        Threading.Thread.Sleep(100)

        rie.Image = rie2.Image
        rie.Left = 0
        Application.DoEvents()
        Threading.Thread.Sleep(100)


        rie.Image = rie6.Image
        rie.Top = 0

        logo.BackColor = Color.Azure
        Application.DoEvents()
        Threading.Thread.Sleep(100)
        logo.Image = logo7.Image


        Application.DoEvents()
        Threading.Thread.Sleep(550)
        rie.Image = rie7.Image

        Application.DoEvents()
        Threading.Thread.Sleep(800)
        rie.Image = rie8.Image
        yearLabel.Visible = True

        Application.DoEvents()
        Threading.Thread.Sleep(1500)

        Dim i As Integer
        ' After 15 multiplications by 0.85, opacity is about 0.087, so it is then forced to 0.
        For i = 1 To 15
            Me.Opacity = Me.Opacity * 0.85
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next

        Me.Opacity = 0

        Application.DoEvents()
        Threading.Thread.Sleep(100)
    End Sub
End Class
