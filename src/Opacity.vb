''' <summary>
''' Previews opacity on this dialog as the scrollbar moves, floored at 10 percent; only OK applies
''' it to Form1 and saves it to My.Settings.OpacityS, while Cancel leaves Form1 unchanged.
''' </summary>
Public Class Opacity

    Private Sub OpHscroll_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles OpHscroll.Scroll
        ' A value of 4 becomes 10, so the preview shows 10% and opacity 0.1.
        If OpHscroll.Value <= 10 Then
            OpHscroll.Value = 10
        End If
        OpP.Text = OpHscroll.Value & "%"
        Me.Opacity = (OpHscroll.Value) * 0.01

    End Sub

    Private Sub OpOkay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpOkay.Click
        If OpHscroll.Value <= 10 Then
            OpHscroll.Value = 10
        End If
        Form1.Opacity = (OpHscroll.Value) * 0.01

        Me.Opacity = (OpHscroll.Value) * 0.01
        ' Saved as a fraction, such as 0.75, not as a percent.
        My.Settings.OpacityS = (OpHscroll.Value) * 0.01
        Me.Close()
    End Sub

    Private Sub OpCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpCancel.Click
        Me.Close()
    End Sub

    Private Sub Opacity_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' An opacity of 0.85 gives a scrollbar value of 85.
        OpHscroll.Value = (Form1.Opacity) * 100
        OpP.Text = OpHscroll.Value & "%"
        Me.Opacity = (OpHscroll.Value) * 0.01
    End Sub

    Private Sub OpD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpD.Click
        ' Only the preview is reset; Form1 changes on OK.
        OpHscroll.Value = 100
        OpP.Text = (100) & "%"
        Me.Opacity = 1
    End Sub
End Class
