''' <summary>
''' Custom-drawn button: BackColor follows the pointer (UxOver on enter, UxLeave on leave, UxDown
''' while the left button is pressed, UxUp on release); a left click raises UxClick. It paints
''' UxImage centred, and UxText centred with UxIcon to its left.
''' </summary>
Public Class Ux_Button
    Inherits System.Windows.Forms.Control

    ''' <summary>
    ''' Raised only from a left-button MouseClick, with the button itself as sender; Form_Main
    ''' handles it on its settings button to open the dialog.
    ''' </summary>
    Public Event UxClick(ByVal sender As Object)

    Public Property UxText As String = ""
    Public Property UxIcon As Image
    Public Property UxImage As Image
    ''' <summary>
    ''' The four colours start as Color.Empty until set, and each pointer handler copies one of them
    ''' straight into BackColor.
    ''' </summary>
    Public Property UxUp As Color
    Public Property UxDown As Color
    Public Property UxOver As Color
    Public Property UxLeave As Color

#Region " Mouse "

    Private Sub Ux_Button_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        Me.BackColor = UxOver
    End Sub

    Private Sub Ux_Button_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        Me.BackColor = UxLeave
    End Sub

    Private Sub Ux_Button_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then Me.BackColor = UxDown
    End Sub

    ''' <summary>
    ''' Release sets UxUp rather than UxOver, even though the pointer is still over the button.
    ''' </summary>
    Private Sub Ux_Button_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Left Then Me.BackColor = UxUp
    End Sub

    ''' <summary>
    ''' A right or middle click changes nothing here, so UxClick fires once per left click.
    ''' </summary>
    Private Sub Ux_Button_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        If e.Button = System.Windows.Forms.MouseButtons.Left Then RaiseEvent UxClick(Me)
    End Sub

#End Region

#Region " Control Draw "

    Private Sub Ux_Button_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If UxImage IsNot Nothing Then
            ' Integer division centres the image; a 100 by 40 control with a 40 by 20 image draws
            ' it at 30, 10.
            e.Graphics.DrawImage(UxImage, (Me.Width - UxImage.Width) \ 2, (Me.Height - UxImage.Height) \ 2)
        End If

        If UxIcon IsNot Nothing Then
            Dim TextWidth As Integer = TextRenderer.MeasureText(UxText, Me.Font).Width
            ' The icon's right edge meets the left edge of the centred text: width 120, text 60,
            ' icon 16 gives x = 30 - 16 = 14.
            e.Graphics.DrawImage(UxIcon, (Me.Width - TextWidth) \ 2 - UxIcon.Width, (Me.Height - UxIcon.Height) \ 2)
        End If

        ' Text is drawn last, so it sits on top of UxImage.
        TextRenderer.DrawText(e.Graphics, UxText, Me.Font, Me.ClientRectangle, Me.ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

#End Region

End Class
