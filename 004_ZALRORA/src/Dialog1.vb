''' <summary>
''' Passes the combo box's chosen print option to the FormServer form and closes with a matching
''' dialog result; Cancel passes Nothing.
''' </summary>
Public Class Dialog1

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The If guard avoids calling ToString on Nothing, so OK with no selection sends Nothing,
        ' the same as Cancel.
        My.Forms.FormServer.Set_print_option(If(Me.ComboBox1.SelectedItem Is Nothing, Nothing, Me.ComboBox1.SelectedItem.ToString()))
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Sets the option to Nothing, replacing any value passed earlier.
        My.Forms.FormServer.Set_print_option(Nothing)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub Dialog1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
