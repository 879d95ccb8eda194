''' <summary>
''' Gives the button a different colour for enter, down, up and leave and checks BackColor after
''' each step. Then it fires a right click and one left Press, expecting UxClick exactly once, with
''' the button as sender.
''' </summary>
Public Class Ux_Button_Tests

    <Fact>
    Public Sub Pointer_Sets_Colours_And_Left_Click_Raises_UxClick_Once()
        Dim Button As New Ux_Button With {.UxOver = Color.Red, .UxLeave = Color.Green, .UxDown = Color.Blue, .UxUp = Color.Yellow}
        Dim Senders As New List(Of Object)
        AddHandler Button.UxClick, Sub(sender) Senders.Add(sender)

        Fire(Button, "OnMouseEnter", EventArgs.Empty)
        Assert.Equal(Color.Red, Button.BackColor)
        Fire(Button, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal(Color.Blue, Button.BackColor)
        Fire(Button, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal(Color.Yellow, Button.BackColor)
        Fire(Button, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(Color.Green, Button.BackColor)

        ' The right click must not add a sender.
        Fire(Button, "OnMouseClick", New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
        Press(Button)
        Assert.Equal(New Object() {Button}, Senders)
    End Sub

End Class
