''' <summary>
''' Drives the program's forms through their default instances, clicking buttons in code and
''' checking the titles of the modal windows each click opens. Dialogs closes those windows on a
''' timer so that a click blocked in a modal call can return. The tests cover the generated script
''' text, the error boxes for bad input and the moves between the pick, regen and button forms.
''' </summary>
Public Class ScriptTests

    ' The program's own default instances (My.Forms), as its forms reach each other.
    Private Shared ReadOnly Property Forms As rbx_script_mkr.My.MyProject.MyForms
        Get
            Return rbx_script_mkr.My.Forms
        End Get
    End Property

    ' Clicks through click, and closes every modal window it opens once answer has run on it;
    ' returns the titles of those windows.
    Private Shared Function Dialogs(ByVal click As Action, Optional ByVal answer As Action(Of Form) = Nothing) As List(Of String)
        Dim titles As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' This timer's ticks are pumped by the modal loop the click
                                   ' enters, so this runs while click() is still blocked.
                                   Dim shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                                   If shown Is Nothing Then Return
                                   titles.Add(shown.Text)
                                   If answer IsNot Nothing Then answer(shown)
                                   ' The answer may already have closed the window, for example by
                                   ' choosing a swatch, so it is closed only if still shown.
                                   If shown.Visible Then shown.Close()
                               End Sub
        timer.Start()
        click()
        ' Reached only after click returns, which happens once every modal window it opened has
        ' closed.
        timer.Dispose()
        Return titles
    End Function

    Private Shared Sub RaiseProtected(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        ' Calls the control's protected OnX method through reflection, raising the event as a user
        ' action would. A wrong method name makes GetMethod return Nothing and the Invoke fails.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {e})
    End Sub

    <Fact>
    Public Sub RegenWritesTheScriptAndCancelGoesBackToPick()
        Forms.pick.Show()
        Forms.pick.Button1.PerformClick()
        Dim regen = Forms.regen
        Assert.True(regen.Visible)
        regen.txtname.Text = "Brick"
        regen.txtdigits.Text = "30"
        Assert.Equal({"Generated Script"}, Dialogs(AddressOf regen.Button1.PerformClick))
        Assert.StartsWith("Go to your map, click 'Workspace'", Forms.code.Label1.Text)
        Assert.Equal("model = game.Workspace.Brick" & vbNewLine & "startwait(30)end", Forms.code.TextBox1.Text)

        ' Each bad input must give exactly one error box and never reach the code dialog.
        regen.txtdigits.Text = "3x"
        Assert.Equal({"RSG - Error"}, Dialogs(AddressOf regen.Button1.PerformClick))
        regen.txtdigits.Text = "30"
        regen.txtname.Text = "My Brick"
        Assert.Equal({"RSG - Error"}, Dialogs(AddressOf regen.Button1.PerformClick))

        regen.Button2.PerformClick()
        Assert.True(Forms.pick.Visible)
        Assert.True(regen.IsDisposed)
    End Sub

    <Fact>
    Public Sub RegenButtonWritesTheScriptWithThePickedColor()
        Forms.pick.Show()
        Forms.pick.Button1.PerformClick()
        Dim regen = Forms.regen
        ' Clicking the first link of LinkLabel1 swaps the regen form for the button form, which
        ' the asserts below check.
        RaiseProtected(regen.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(regen.LinkLabel1.Links(0)))
        Dim button = Forms.regen_btn
        Assert.True(button.Visible)
        Assert.True(regen.IsDisposed)
        button.txtname.Text = "Door"
        button.txtdigits.Text = "10"
        ' The answer clicks swatch p21 inside the open picker, which sets the Tag that later
        ' appears as BrickColor.new(21).
        Assert.Equal({"Select a color"}, Dialogs(AddressOf button.Button3.PerformClick, Sub(picker) RaiseProtected(Forms.color.p21, "OnClick", EventArgs.Empty)))
        ' Reopening the picker and closing it without a choice leaves the earlier Tag of 21 in
        ' place, as the script below shows.
        Dialogs(AddressOf button.Button3.PerformClick)
        button.txtdigits.Text = ""
        Assert.Equal({"RSG - Error"}, Dialogs(AddressOf button.Button1.PerformClick))
        button.txtdigits.Text = "10"
        Assert.Equal({"Generated Script"}, Dialogs(AddressOf button.Button1.PerformClick))
        Assert.Equal("model = game.Workspace.Door" & vbNewLine & "color = BrickColor.new(21)" & vbNewLine & "startwait(10)end", Forms.code.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub RegenButtonWithoutColorGivesTheErrorBox()
        ' Assigning Nothing disposes the default color form, so the next access creates a fresh
        ' one whose Tag is Nothing, whatever earlier tests picked.
        Forms.color = Nothing
        Forms.regen_btn.Show()
        Forms.regen_btn.txtname.Text = "Door"
        Forms.regen_btn.txtdigits.Text = "10"
        Assert.Equal({"RSG - Error"}, Dialogs(AddressOf Forms.regen_btn.Button1.PerformClick))
        Assert.Null(Forms.color.Tag)
    End Sub
End Class
