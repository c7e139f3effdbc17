''' <summary>
''' Makes Form1 its owner and disables it while open, re-enabling Form1 once this form is disposed.
''' </summary>
Public Class Form2

    Private Sub Form2_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed

        Form1.Enabled = True

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Owner = Form1
        Form1.Enabled = False

    End Sub

End Class
