#Region " Namespace "


#End Region

''' <summary>
''' Settings dialog: Load copies the four values from Software into the text boxes; OK validates
''' them, writes them back to Software, persists each through WriteData, then closes with
''' DialogResult.OK; Escape, the close button and cancel all close with Cancel and leave Software
''' untouched.
''' </summary>
Public Class Form_Setting

#Region " Form Closing "

    Private Sub Form_Setting_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()
    End Sub

    Private Sub Form_Setting_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' KeyPreview is set in the designer, so Escape reaches this handler even while a text box
        ' has focus.
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        End If
    End Sub

    Private Sub Ux_Close_UxClick(ByVal sender As System.Object) Handles Ux_Close.UxClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

#End Region

#Region " Form Drag "

    Private Sub Panel_Up_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel_Up.MouseMove, Label_Up.MouseMove, Label_Desc.MouseMove
        ' Only a left-button move over the title panel or its two labels calls xDrag.
        If e.Button = System.Windows.Forms.MouseButtons.Left Then xDrag(Me.Handle)
    End Sub

#End Region

#Region " Control Draw "

    Private Sub Panel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel_01.Paint, Panel_02.Paint, Panel_03.Paint, Panel_04.Paint
        ' The text boxes have no border, so each host panel draws a dashed frame around its client
        ' area.
        ControlPaint.DrawBorder(e.Graphics, sender.ClientRectangle, Color.FromArgb(91, 106, 125), ButtonBorderStyle.Dashed)
    End Sub

#End Region

#Region " Form Load "

    Private Sub Form_Setting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = Form_Main.TopMost

        With Software
            Text_01.Text = .xIP
            Text_02.Text = .xPort
            Text_03.Text = .xID
            Text_04.Text = .xPass
        End With
    End Sub

#End Region

#Region " Form User Define Method "

    Private Sub Ux_Ok_UxClick(ByVal sender As System.Object) Handles Ux_Ok.UxClick
        ' Checks run in field order and stop at the first blank one (or a port that Val reads as 0),
        ' leaving the dialog open; Trim makes whitespace-only input count as blank, and the password
        ' is never checked.
        If Trim(Text_01.Text) = "" Then
            ShowMessage(Me, "알림", "서버 주소가 없습니다.", "", True)
            Exit Sub
        End If

        If Trim(Text_02.Text) = "" Or Val(Text_02.Text) = 0 Then
            ShowMessage(Me, "알림", "서버 포트가 없습니다.", "", True)
            Exit Sub
        End If

        If Trim(Text_03.Text) = "" Then
            ShowMessage(Me, "알림", "아이디가 없습니다.", "", True)
            Exit Sub
        End If

        With Software

            .xIP = Trim(Text_01.Text)
            ' Val reads leading digits, so "8080x" becomes 8080; text with no leading digits was
            ' turned away above.
            .xPort = Val(Text_02.Text)
            .xID = Trim(Text_03.Text)
            .xPass = Trim(Text_04.Text)

            ' All four values go under one key, each named after its Software field.
            WriteData("Software\Soltato\Core Remote Agent", "xIP", .xIP)
            WriteData("Software\Soltato\Core Remote Agent", "xPort", .xPort)
            WriteData("Software\Soltato\Core Remote Agent", "xID", .xID)
            WriteData("Software\Soltato\Core Remote Agent", "xPass", .xPass)

            Me.DialogResult = DialogResult.OK
            Me.Close()
        End With
    End Sub

    Private Sub Ux_Cancel_UxClick(ByVal sender As System.Object) Handles Ux_Cancel.UxClick
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

#End Region

End Class
