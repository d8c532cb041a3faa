''' <summary>
''' A chooser window that closes as soon as one of its clickable controls is clicked, leaving in the
''' form's Tag a string naming the choice. Each handler puts the digits from its control's name into
''' Tag and then closes the form, so every control maps to its own distinct value. Tag is set only
''' by these handlers, so closing the form any other way leaves Tag as it was before. No handler
''' depends on another or on shared state beyond Tag.
''' </summary>
Public Class color

    ''' <summary>
    ''' Tag receives a String, not an Integer, and the text always equals the number in the control
    ''' name, here "1" for p1.
    ''' </summary>
    Private Sub p1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p1.Click
        ' Tag is assigned before Close so that FormClosing and FormClosed handlers, and any code
        ' that regains control after the form closes, already see the new value.
        Me.Tag = "1"
        ' No DialogResult is set here, so a form shown with ShowDialog and closed this way reports
        ' Cancel. The selection can be read only from Tag.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Values are not in numeric order across handlers; p208 sits between p1 and p194, so the order
    ''' of handlers in the file carries no meaning.
    ''' </summary>
    Private Sub p208_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p208.Click
        Me.Tag = "208"
        Me.Close()
    End Sub

    Private Sub p194_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p194.Click
        Me.Tag = "194"
        Me.Close()
    End Sub

    Private Sub p199_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p199.Click
        Me.Tag = "199"
        Me.Close()
    End Sub

    Private Sub p26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p26.Click
        Me.Tag = "26"
        Me.Close()
    End Sub

    Private Sub p21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p21.Click
        Me.Tag = "21"
        Me.Close()
    End Sub

    Private Sub p24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p24.Click
        Me.Tag = "24"
        Me.Close()
    End Sub

    Private Sub p226_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p226.Click
        Me.Tag = "226"
        Me.Close()
    End Sub

    Private Sub p23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p23.Click
        Me.Tag = "23"
        Me.Close()
    End Sub

    Private Sub p107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p107.Click
        Me.Tag = "107"
        Me.Close()
    End Sub

    Private Sub p102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p102.Click
        Me.Tag = "102"
        Me.Close()
    End Sub

    ''' <summary>
    ''' A string comparison ranks "11" before "9" and "102" before "11", so any code that orders or
    ''' range-checks the choice should convert it with Integer.Parse first.
    ''' </summary>
    Private Sub p11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p11.Click
        Me.Tag = "11"
        Me.Close()
    End Sub

    Private Sub p45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p45.Click
        Me.Tag = "45"
        Me.Close()
    End Sub

    Private Sub p135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p135.Click
        Me.Tag = "135"
        Me.Close()
    End Sub

    Private Sub p106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p106.Click
        Me.Tag = "106"
        Me.Close()
    End Sub

    Private Sub p105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p105.Click
        Me.Tag = "105"
        Me.Close()
    End Sub

    Private Sub p141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p141.Click
        Me.Tag = "141"
        Me.Close()
    End Sub

    Private Sub p28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p28.Click
        Me.Tag = "28"
        Me.Close()
    End Sub

    Private Sub p37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p37.Click
        Me.Tag = "37"
        Me.Close()
    End Sub

    Private Sub p119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p119.Click
        Me.Tag = "119"
        Me.Close()
    End Sub

    Private Sub p29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p29.Click
        Me.Tag = "29"
        Me.Close()
    End Sub

    Private Sub p151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p151.Click
        Me.Tag = "151"
        Me.Close()
    End Sub

    Private Sub p38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p38.Click
        Me.Tag = "38"
        Me.Close()
    End Sub

    Private Sub p192_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p192.Click
        Me.Tag = "192"
        Me.Close()
    End Sub

    Private Sub p104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p104.Click
        Me.Tag = "104"
        Me.Close()
    End Sub

    ''' <summary>
    ''' "9" is the only single-digit value besides "1" and "5"; as text it sorts after "208",
    ''' another reason to parse before comparing.
    ''' </summary>
    Private Sub p9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p9.Click
        Me.Tag = "9"
        Me.Close()
    End Sub

    Private Sub p101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p101.Click
        Me.Tag = "101"
        Me.Close()
    End Sub

    ''' <summary>
    ''' Converting gives 5 here, and the smallest and largest values set in this form are 1 and 226.
    ''' </summary>
    Private Sub p5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p5.Click
        Me.Tag = "5"
        Me.Close()
    End Sub

    Private Sub p153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p153.Click
        Me.Tag = "153"
        Me.Close()
    End Sub

    Private Sub p217_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p217.Click
        Me.Tag = "217"
        Me.Close()
    End Sub

    Private Sub p18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p18.Click
        Me.Tag = "18"
        Me.Close()
    End Sub

    ''' <summary>
    ''' A control added to the form needs its own handler with a Handles clause like this one.
    ''' Without one, clicking it neither sets Tag nor closes the window.
    ''' </summary>
    Private Sub p125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p125.Click
        Me.Tag = "125"
        Me.Close()
    End Sub

End Class
