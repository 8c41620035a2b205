''' <summary>
''' The startup form. It stays open, hidden, while Menu1 is shown; Menu1 closes it when it closes,
''' which ends the program.
''' </summary>
Public Class Login

    ''' <summary>
    ''' Shows Menu1 and hides this form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Menu1.Show()
        Me.Hide()
    End Sub
End Class
