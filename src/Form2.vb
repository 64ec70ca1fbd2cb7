Public Class Form2
    Private Sub DroneButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub DroneButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DroneButton4.Click
        ' Form1 is the default instance, so remove() acts on the main form already open, and runs
        ' before this dialog closes.
        Form1.remove()
        Me.Close()


    End Sub

    ''' <summary>
    ''' Cancel only closes; Form1 is never called.
    ''' </summary>
    Private Sub DroneButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DroneButton3.Click
        Me.Close()
    End Sub
End Class
