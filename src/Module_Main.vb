''' <summary>
''' Shared state and helpers of the program: the four settings in Software, their store in the
''' current user's registry, the message box, and the drag that moves a borderless window.
''' </summary>
Public Module Module_Main

#Region " Software "

    Public Class Software_Info
        Public xIP As String = ""
        Public xPort As Integer
        Public xID As String = ""
        Public xPass As String = ""
    End Class

    Public Software As New Software_Info

#End Region

#Region " Registry "

    Public Sub WriteData(ByVal Key As String, ByVal Name As String, ByVal Value As Object)
        Using Reg As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(Key)
            Reg.SetValue(Name, Value)
        End Using
    End Sub

    Public Function ReadData(ByVal Key As String, ByVal Name As String, ByVal [Default] As Object) As Object
        Using Reg As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(Key)
            If Reg Is Nothing Then Return [Default]
            Return Reg.GetValue(Name, [Default])
        End Using
    End Function

#End Region

#Region " Message "

    Public Sub ShowMessage(ByVal Owner As IWin32Window, ByVal Title As String, ByVal Message As String, ByVal Detail As String, ByVal Alert As Boolean)
        If Detail <> "" Then Message &= vbCrLf & Detail
        MessageBox.Show(Owner, Message, Title, MessageBoxButtons.OK, If(Alert, MessageBoxIcon.Warning, MessageBoxIcon.Information))
    End Sub

#End Region

#Region " Form Drag "

    Private Dragging As Boolean

    Public Sub xDrag(ByVal Handle As IntPtr)
        ' Follows the pointer until the left button is released; the MouseMove events that
        ' DoEvents delivers meanwhile find Dragging set and return at once.
        If Dragging Then Exit Sub
        Dragging = True

        Dim Target As Control = Control.FromHandle(Handle)
        Dim Offset As New Size(Target.Left - Cursor.Position.X, Target.Top - Cursor.Position.Y)

        Do While Control.MouseButtons = MouseButtons.Left
            Target.Location = Cursor.Position + Offset
            Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop

        Dragging = False
    End Sub

#End Region

End Module
