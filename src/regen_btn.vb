''' <summary>
''' Checks a model name, a respawn delay in seconds and a color read from the color form's Tag, then
''' builds a script from them and shows it modally in the code form. A second button opens the color
''' form, and a third returns to the pick form. The checks run in order, and the first failure shows
''' one error box and stops.
''' </summary>
Public Class regen_btn

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The name is appended directly after "game.Workspace." in the generated line, so a space
        ' would split that reference.
        If txtname.Text.Contains(" ") Then
            MsgBox("The textbox for the model to regen contains a space." & vbNewLine & "The object cannot have a space in it's name." & vbNewLine & vbNewLine & vbNewLine & "Rename the object you wish to regen.", MsgBoxStyle.Exclamation, "RSG - Error")
            Exit Sub
        End If
        ' Like "*[!0-9]*" matches any text holding a non-digit, so only a non-empty string of
        ' digits passes: "30" is accepted, while "3x" and "" are rejected.
        If txtdigits.Text = "" Or txtdigits.Text Like "*[!0-9]*" Then
            MsgBox("The textbox for the seconds between each respawn is empty or holds more than digits." & vbNewLine & vbNewLine & vbNewLine & "Type the seconds in digits only.", MsgBoxStyle.Exclamation, "RSG - Error")
            Exit Sub
        End If
        ' Tag stays Nothing until a color is chosen, and its value goes inside
        ' BrickColor.new(...).
        If color.Tag Is Nothing Then
            MsgBox("No color is picked for the button." & vbNewLine & "Click 'color' and pick the color of the button.", MsgBoxStyle.Exclamation, "RSG - Error")
            Exit Sub
        End If
        code.Label1.Text = "Go to your map, click the button brick in the explorer, and do Insert>Object>Script. Copy and Paste this code in"
        ' With the name Door, Tag 21 and digits 10, this gives "model = game.Workspace.Door", then
        ' "color = BrickColor.new(21)", then code_start & "wait(10)" & code_end.
        code.TextBox1.Text = "model = game.Workspace." & txtname.Text & vbNewLine & "color = BrickColor.new(" & color.Tag & ")" & vbNewLine & My.Settings.code_start & "wait(" & txtdigits.Text & ")" & My.Settings.code_end
        code.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        color.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        pick.Show()
        Me.Close()
    End Sub
End Class
