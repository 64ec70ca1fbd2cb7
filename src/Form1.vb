' Edits the lines of TextBox1 in place: each operation copies its lines into a list, changes or
' filters them and assigns the array back. That assignment raises TextChanged, which recomputes
' the total, duplicate, unique and space counts shown in the labels. remove and isolate read their
' phrase from TextBox2 on Form2 and Form3, and those forms are opened by buttons here.
Imports System.IO

Public Class Form1
    Public Sub remove()
        Dim strPhrase As String = Form2.TextBox2.Text
        Dim items As New List(Of String)(TextBox1.Lines())
        For n As Integer = items.Count - 1 To 0 Step -1
            ' Each occurrence of the phrase is deleted, but the line itself stays even if it
            ' becomes empty; for example "abcab" with phrase "ab" becomes "c".
            items(n) = items(n).Replace(strPhrase, "")
        Next
        TextBox1.Lines = items.ToArray()
    End Sub
    Public Sub isolate()
        Dim strPhrase As String = Form3.TextBox2.Text
        Dim items As New List(Of String)(TextBox1.Lines())
        ' Walking from the end keeps the indexes of lines not yet visited valid when RemoveAt
        ' shifts later items down.
        For n As Integer = items.Count - 1 To 0 Step -1
            ' Contains is case-sensitive, and an empty phrase matches every line, so nothing is
            ' removed.
            If Not items(n).Contains(strPhrase) Then
                items.RemoveAt(n)
            End If
        Next
        TextBox1.Lines = items.ToArray()
    End Sub
    Private Sub AurumButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub DroneButton1_Click(sender As Object, e As EventArgs) Handles DroneButton1.Click
        Dim items As New List(Of String)(TextBox1.Lines())
        ' Distinct keeps the first copy of each line in its original order, so "a, b, a" becomes
        ' "a, b".
        TextBox1.Lines = items.Distinct.ToArray
    End Sub

    Private Sub DroneButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DroneButton2.Click
        Form2.Show()
    End Sub

    Private Sub DroneButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DroneButton3.Click
        Form3.Show()
    End Sub

    Private Sub DroneButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DroneButton4.Click
        Me.Close()
    End Sub

    Private Sub DroneButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DroneButton5.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub DroneButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DroneButton6.Click
        Clipboard.SetDataObject(TextBox1.Text)
    End Sub

    Private Sub DroneButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DroneButton7.Click
        Dim items As New List(Of String)(TextBox1.Lines())
        For n As Integer = items.Count - 1 To 0 Step -1
            ' Only truly empty lines are dropped, so a line holding just spaces is kept.
            If items(n) = "" Then
                items.RemoveAt(n)
            End If
        Next
        TextBox1.Lines = items.ToArray()
    End Sub
    Public Function CountCharacter(ByVal value As String, ByVal ch As Char) As Integer
        Dim cnt As Integer = 0
        For Each c As Char In value
            If c = ch Then
                cnt += 1
            End If
        Next
        Return cnt
    End Function
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Label3.Text = "Total Lines: " & TextBox1.Lines.Count
        Dim count As Integer
        Dim newList = New List(Of String)(TextBox1.Lines())
        ' Duplicates are the total minus the distinct count; for example "a, b, a, a" gives 4 - 2
        ' = 2.
        Label4.Text = "Duplicate Lines: " & TextBox1.Lines.Count - newList.Distinct.Count
        Label1.Text = "Unique Lines: " & newList.Distinct.Count
        ' The loop only sums counts, so walking backwards does not change the result.
        For n As Integer = newList.Count - 1 To 0 Step -1
            ' Only plain spaces are counted, not tabs.
            count = count + CountCharacter(newList(n), " "c)

        Next
        Label5.Text = "Spaces: " & count
    End Sub

    Private Sub DroneButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DroneButton8.Click
        TextBox1.Focus()
        TextBox1.SelectAll()
    End Sub

    Private Sub DroneButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DroneButton9.Click
        TextBox1.Text = Clipboard.GetText
    End Sub

    Private Sub DroneButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DroneButton10.Click
        Dim items As New List(Of String)(TextBox1.Lines())
        For n As Integer = items.Count - 1 To 0 Step -1
            ' Only plain spaces are removed, and tabs stay.
            items(n) = items(n).Replace(" ", "")
        Next
        TextBox1.Lines = items.ToArray()
    End Sub

    Private Sub DroneButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DroneButton11.Click
        Dim dialog As New SaveFileDialog
        With dialog
            ' With DefaultExt, a typed name that lacks an extension gets ".txt" appended.
            .AddExtension = True
            .CheckPathExists = True
            .DefaultExt = "txt"
            .AutoUpgradeEnabled = True
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            .OverwritePrompt = True
            .Filter = "*.txt | *.*"
            .FilterIndex = 2
            .FileName = "Log"
        End With
        If dialog.ShowDialog() = DialogResult.OK Then
            ' WriteAllText replaces any existing file, and OverwritePrompt has already asked the
            ' user to confirm that.
            File.WriteAllText(dialog.FileName, Me.TextBox1.Text)
            MsgBox("Successfully Saved File!")
        End If
    End Sub
End Class
