''' <summary>
''' Shows one of three forms per button through their default instances, so a hidden form comes back
''' as the same object with its state.
''' </summary>
Public Class Form1

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        kala.Show()
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        frmListProduct.Show()
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Form2.Show()
    End Sub
End Class
