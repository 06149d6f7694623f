''' <summary>
''' Wires four buttons so that each click sets GradientButton3's ImageRotationAngle to one fixed
''' value (0, 90, 180 or 270), with nothing else changed.
''' </summary>
Public Class Form1

    Private Sub GradientButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GradientButton4.Click
        GradientButton3.ImageRotationAngle = 0
    End Sub

    ''' <summary>
    ''' GradientButton6 gives 90 and GradientButton5 gives 180, so the button numbers do not follow
    ''' the angle order.
    ''' </summary>
    Private Sub GradientButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GradientButton6.Click
        GradientButton3.ImageRotationAngle = 90
    End Sub

    Private Sub GradientButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GradientButton5.Click
        GradientButton3.ImageRotationAngle = 180
    End Sub
    Private Sub GradientButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GradientButton7.Click
        GradientButton3.ImageRotationAngle = 270
    End Sub

End Class
