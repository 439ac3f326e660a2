''' <summary>
''' Edits the selected entry of Form1's ListBox2: loading copies its text into TextBox1, and Button1
''' writes the edited text back at the same index and closes.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = Form1.ListBox2.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim number As Integer
        ' Expects a selection; an index of -1 makes RemoveAt throw.
        number = Form1.ListBox2.SelectedIndex
        Form1.ListBox2.Items.RemoveAt(number)
        Form1.ListBox2.Items.Insert(number, TextBox1.Text)
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
