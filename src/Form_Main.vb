''' <summary>
''' Main window: Load fills Software from the four values that Form_Setting stores under the
''' current user's registry key; the button opens the settings dialog.
''' </summary>
Public Class Form_Main

#Region " Form Load "

    Private Sub Form_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Software
            .xIP = ReadData("Software\Soltato\Core Remote Agent", "xIP", "")
            .xPort = ReadData("Software\Soltato\Core Remote Agent", "xPort", 0)
            .xID = ReadData("Software\Soltato\Core Remote Agent", "xID", "")
            .xPass = ReadData("Software\Soltato\Core Remote Agent", "xPass", "")
        End With
    End Sub

#End Region

#Region " Form User Define Method "

    Private Sub Ux_Setting_UxClick(ByVal sender As System.Object) Handles Ux_Setting.UxClick
        Form_Setting.ShowDialog(Me)
    End Sub

#End Region

End Class
