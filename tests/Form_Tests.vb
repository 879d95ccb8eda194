''' <summary>
''' The jobs of Form_Main and Form_Setting, each run as the program joins them, against the real
''' registry key, which every test starts and ends without.
''' </summary>
Public Class Form_Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with the key gone; False
    ''' stops an error when it is already absent.
    ''' </summary>
    Public Sub New()
        Registry.CurrentUser.DeleteSubKeyTree(Key, False)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Registry.CurrentUser.DeleteSubKeyTree(Key, False)
    End Sub

    ''' <summary>
    ''' Port is passed as text so tests can feed blanks and letters into the port box.
    ''' </summary>
    Private Sub Fill(ByVal Dialog As Form_Setting, ByVal IP As String, ByVal Port As String, ByVal ID As String, ByVal Pass As String)
        Dialog.Text_01.Text = IP
        Dialog.Text_02.Text = Port
        Dialog.Text_03.Text = ID
        Dialog.Text_04.Text = Pass
    End Sub

    Private Sub Store()
        WriteData(Key, "xIP", "10.1.2.3")
        ' The port is written as an Integer, so the registry holds a number and ReadData returns
        ' one.
        WriteData(Key, "xPort", 8080)
        WriteData(Key, "xID", "admin")
        WriteData(Key, "xPass", "pw")
    End Sub

    Private Function Held() As String()
        ' CStr turns the port into text so all four settings compare as one string array.
        Return {Software.xIP, CStr(Software.xPort), Software.xID, Software.xPass}
    End Function

    <Fact>
    Public Sub Start_Loads_Software_From_The_Stored_Values()
        Store()

        Using Main As New Form_Main
            ' Show raises Load, which fills Software from the values Store just wrote.
            Main.Show()
        End Using

        Assert.Equal({"10.1.2.3", "8080", "admin", "pw"}, Held())
    End Sub

    <Fact>
    Public Sub Dialog_Load_Shows_Software()
        Store()
        Dim Shown As String() = Nothing

        OpenSetting(Sub(Dialog)
                        Shown = {Dialog.Text_01.Text, Dialog.Text_02.Text, Dialog.Text_03.Text, Dialog.Text_04.Text}
                    End Sub)

        Assert.Equal({"10.1.2.3", "8080", "admin", "pw"}, Shown)
    End Sub

    <Fact>
    Public Sub Ok_Trims_Stores_And_Closes()
        Dim Result As DialogResult = OpenSetting(Sub(Dialog)
                                                     ' Spaces around each value and the trailing letter
                                                     ' in "8080x" are expected to be dropped, giving
                                                     ' 8080.
                                                     Fill(Dialog, " 10.1.2.3 ", "8080x", " admin ", " pw ")
                                                     Press(Dialog.Ux_Ok)
                                                 End Sub)

        Assert.Equal(DialogResult.OK, Result)
        Assert.Equal({"10.1.2.3", "8080", "admin", "pw"}, Held())
        Using Reg As RegistryKey = Registry.CurrentUser.OpenSubKey(Key)
            ' The port comes back as the number 8080, not the text "8080".
            Assert.Equal({"10.1.2.3", 8080, "admin", "pw"}, {Reg.GetValue("xIP"), Reg.GetValue("xPort"), Reg.GetValue("xID"), Reg.GetValue("xPass")})
        End Using
    End Sub

    <Fact>
    Public Sub Ok_With_A_Blank_Field_Or_A_Port_With_No_Number_Warns_And_Stays_Open_But_Takes_An_Empty_Password()
        ' Each row is IP, port and ID: blank IP, blank port, a port with no digits, and an empty
        ' ID.
        For Each Blank As String() In {({"  ", "8080", "admin"}), ({"10.1.2.3", " ", "admin"}), ({"10.1.2.3", "abc", "admin"}), ({"10.1.2.3", "8080", ""})}
            Dim Messages As New List(Of String)

            Dim Result As DialogResult = OpenSetting(Sub(Dialog)
                                                         Fill(Dialog, Blank(0), Blank(1), Blank(2), "pw")
                                                         Press(Dialog.Ux_Ok)
                                                     End Sub, Messages)

            ' Abort means Ok left the dialog open and OpenSetting closed it.
            Assert.Equal(DialogResult.Abort, Result)
            Assert.Equal({"알림"}, Messages)
            ' Form_Main's Load read the empty key, so Software holds only its defaults and Ok
            ' changed nothing.
            Assert.Equal({"", "0", "", ""}, Held())
            ' A missing key shows that nothing was written.
            Assert.Null(Registry.CurrentUser.OpenSubKey(Key))
        Next

        Assert.Equal(DialogResult.OK, OpenSetting(Sub(Dialog)
                                                      ' Unlike the other fields, an empty password is
                                                      ' accepted and closes the dialog with OK.
                                                      Fill(Dialog, "10.1.2.3", "8080", "admin", "")
                                                      Press(Dialog.Ux_Ok)
                                                  End Sub))
        Assert.Equal("", Software.xPass)
    End Sub

    <Fact>
    Public Sub Cancel_Close_And_Escape_Leave_Software_Untouched()
        Dim Ways As New List(Of Action(Of Form_Setting)) From {
            Sub(Dialog) Press(Dialog.Ux_Cancel),
            Sub(Dialog) Press(Dialog.Ux_Close),
            Sub(Dialog) Fire(Dialog, "OnKeyDown", New KeyEventArgs(Keys.Escape))}

        For Each Way As Action(Of Form_Setting) In Ways
            Dim Result As DialogResult = OpenSetting(Sub(Dialog)
                                                         Fill(Dialog, "10.1.2.3", "8080", "admin", "pw")
                                                         Way(Dialog)
                                                     End Sub)

            Assert.Equal(DialogResult.Cancel, Result)
            ' Software still holds the defaults loaded from the empty key, so nothing typed was
            ' kept.
            Assert.Equal({"", "0", "", ""}, Held())
        Next
    End Sub

End Class
