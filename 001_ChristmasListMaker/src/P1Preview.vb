' Shows a preview window whose heading is built, as the window loads, from the name typed on the
' main form and the current year.
Partial Public Class P1Preview
    Inherits System.Windows.Forms.Form

    Private Sub P1Preview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reads the name through the default Form1 instance, so the heading reflects that text box
        ' at load time only; an empty name still gives "'s Christmas List" followed by the year.
        Label1.Text = Form1.txtName.Text & "'s Christmas List " & DateTime.Now.Year()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub P1Name10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P1Name10.Click

    End Sub

    Private Sub P1Name5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P1Name5.Click

    End Sub

    Private Sub P1Name4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P1Name4.Click

    End Sub

    Private Sub P1Name3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P1Name3.Click

    End Sub

    Private Sub P1Name2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P1Name2.Click

    End Sub

    Private Sub P1Name1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles P1Name1.Click

    End Sub
End Class
