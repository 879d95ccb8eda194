' Every test drives real forms and shares Software and the registry key, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms as a user would: raises a control's protected mouse and key handlers, and opens
''' the settings dialog through Form_Main's button.
''' </summary>
Friend Module Test_Helper

    Friend Const Key As String = "Software\Soltato\Core Remote Agent"

    Friend Sub Fire(ByVal Target As Control, ByVal Name As String, ByVal Args As EventArgs)
        GetType(Control).GetMethod(Name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Target, New Object() {Args})
    End Sub

    Friend Sub Press(ByVal Button As Ux_Button)
        Fire(Button, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

    ''' <summary>
    ''' Shows Form_Main (which loads Software from the registry) and presses its button. Once the
    ''' dialog is up, Act works it; a dialog that Act leaves open is closed with Abort. A message box
    ''' shown meanwhile is closed (by a timer of its own, as a timer's tick does not run again while it
    ''' is busy) and its caption kept in Messages. Returns the dialog's DialogResult.
    ''' </summary>
    Friend Function OpenSetting(ByVal Act As Action(Of Form_Setting), Optional ByVal Messages As List(Of String) = Nothing) As DialogResult
        Dim Dialog As Form_Setting = Nothing
        If Messages Is Nothing Then Messages = New List(Of String)

        Using Main As New Form_Main, Acting As New Timer With {.Interval = 50}, Closing As New Timer With {.Interval = 50}
            AddHandler Acting.Tick, Sub()
                                        Dialog = Application.OpenForms.OfType(Of Form_Setting).FirstOrDefault()
                                        If Dialog Is Nothing OrElse Not Dialog.Visible Then Exit Sub
                                        Acting.Stop()
                                        Act(Dialog)
                                        If Dialog.Visible Then Dialog.DialogResult = DialogResult.Abort
                                    End Sub
            AddHandler Closing.Tick, Sub()
                                         For Each Open As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                             If Not TypeOf Open Is Form_Main AndAlso Not TypeOf Open Is Form_Setting Then
                                                 Messages.Add(Open.Text)
                                                 Open.Close()
                                             End If
                                         Next
                                     End Sub
            Main.Show()
            Acting.Start()
            Closing.Start()
            Press(Main.Ux_Setting)
        End Using

        Return Dialog.DialogResult
    End Function

End Module
