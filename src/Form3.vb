Public Class Form3

    Private Sub DroneButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DroneButton4.Click
        ' Default-instance Form1 call; it runs before Close, so this dialog is still open during
        ' isolate().
        Form1.isolate()
        Me.Close()
        
    End Sub

    Private Sub DroneButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DroneButton3.Click
        Me.Close()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
