Imports System.Reflection
Imports System.Windows.Forms
Imports WindowsControlLibrary

''' <summary>The IP address control on a shown form (runs under Xvfb).</summary>
Public Class UserControlIPAddrTests

    Private Shared Function Box(ctl As UserControlIPAddr, name As String) As MaskedTextBox
        Return CType(ctl.Controls(name), MaskedTextBox)
    End Function

    <Fact>
    Public Sub SetIpGetIpCapsPeriodAndEmptyBox()
        Using f As New Form()
            Dim ctl As New UserControlIPAddr()
            f.Controls.Add(ctl)
            f.Show()
            ' Lets the shown form process its pending window messages before the control is used,
            ' so that focus changes can later be read through Focused.
            Application.DoEvents()

            ctl.SetIP("192.168.1.20")
            Assert.Equal("192.168.1.20", ctl.GetIP())
            ctl.IP = "10.0.0.7"
            Assert.Equal("10.0.0.7", ctl.IP)

            ' The third octet box is given "999" and is expected to read back "255", the largest
            ' octet value.
            Box(ctl, "MaskedTextBoxThird").Text = "999"
            Assert.Equal("255", Box(ctl, "MaskedTextBoxThird").Text)

            Dim first = Box(ctl, "MaskedTextBoxFirst")
            first.Focus()
            ' OnKeyDown is protected on Control, so it is invoked by reflection. This delivers a
            ' period key press to the first box without a real keyboard. The test then expects
            ' focus on an empty second box and GetIP giving Nothing while a box is empty.
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(first, New Object() {New KeyEventArgs(Keys.OemPeriod)})
            Application.DoEvents()
            Assert.Equal("", Box(ctl, "MaskedTextBoxSecond").Text)
            Assert.True(Box(ctl, "MaskedTextBoxSecond").Focused)
            Assert.Null(ctl.GetIP())
        End Using
    End Sub
End Class
