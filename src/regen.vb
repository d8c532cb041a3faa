''' <summary>
''' Checks a model name and a seconds count, then builds a script from the two inputs and two stored
''' text settings and shows it in the code dialog for copying. The two other handlers open another
''' form and close this one.
''' </summary>
Public Class regen

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only spaces are rejected; other characters pass through.
        If txtname.Text.Contains(" ") Then
            MsgBox("The textbox for the model to regen contains a space." & vbNewLine & "The object cannot have a space in it's name." & vbNewLine & vbNewLine & vbNewLine & "Rename the object you wish to regen.", MsgBoxStyle.Exclamation, "RSG - Error")
            Exit Sub
        End If
        ' Like "*[!0-9]*" matches any text holding a non-digit, so only nonempty all-digit input
        ' passes: "15" passes, while "1.5" or "-3" is rejected.
        If txtdigits.Text = "" Or txtdigits.Text Like "*[!0-9]*" Then
            MsgBox("The textbox for the seconds between each respawn is empty or holds more than digits." & vbNewLine & vbNewLine & vbNewLine & "Type the seconds in digits only.", MsgBoxStyle.Exclamation, "RSG - Error")
            Exit Sub
        End If
        code.Label1.Text = "Go to your map, click 'Workspace' in the explorer, and do Insert>Object>Script. Copy and Paste this code in"
        ' The name is appended unquoted after game.Workspace., and the seconds, digits only,
        ' go into wait().
        code.TextBox1.Text = "model = game.Workspace." & txtname.Text & vbNewLine & My.Settings.regen_start & "wait(" & txtdigits.Text & ")" & My.Settings.regen_end
        ' Both fields of code are filled before ShowDialog, so the dialog opens already showing
        ' them.
        code.ShowDialog()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        regen_btn.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        pick.Show()
        Me.Close()
    End Sub
End Class
