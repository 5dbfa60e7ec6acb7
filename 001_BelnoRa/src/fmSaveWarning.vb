''' <summary>
''' An OK/Cancel dialog that reports the user's choice through DialogResult, with a checkbox bound
''' to the SkipSaveWarning setting.
''' </summary>
Public Class fmSaveWarning

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult before closing lets a ShowDialog caller read which button was
        ' pressed.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub fmSaveWarning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The binding links the checkbox with My.Settings.SkipSaveWarning, so no other code here
        ' reads or writes that setting.
        ckSkipSaveWarning.DataBindings.Add("Checked", My.Settings, "SkipSaveWarning")
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
