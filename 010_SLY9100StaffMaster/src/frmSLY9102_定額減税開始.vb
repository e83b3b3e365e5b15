''' <summary>
''' Dialog whose two buttons set DialogResult to OK or Cancel and close it, returning the user's
''' choice to the caller.
''' </summary>
Public Class frmSLY9102_定額減税開始

    Private Sub Cancel_Button_Click_1(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub OK_Button_Click_1(sender As Object, e As EventArgs) Handles OK_Button.Click
        ' Set before Close so that a ShowDialog caller receives OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
