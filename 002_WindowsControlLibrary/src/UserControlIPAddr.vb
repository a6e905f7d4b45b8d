' Four masked text boxes together edit one dotted IPv4 address. Each box clamps values above 255
' as it changes. A dot key in any of the first three boxes moves focus to the next box. GetIP and
' SetIP turn the four boxes into a dotted string and back, and the IP property routes through
' them. Every handler swallows its exceptions.
Imports System
Imports System.Linq

Public Class UserControlIPAddr
    ''' <summary>
    ''' Keys.Decimal is the keypad dot and Keys.OemPeriod the main-keyboard dot; the same chain runs
    ''' Second to Third and Third to Fourth, and the fourth box has no KeyDown handler.
    ''' </summary>
    Private Sub MaskedTextBoxFirst_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextBoxFirst.KeyDown
        Try
            If e.KeyCode = Keys.Decimal Or e.KeyCode = Keys.OemPeriod Then
                e.Handled = False
                Me.MaskedTextBoxSecond.Focus()
                ' Clearing the box that just took focus lets the next octet be typed from an empty
                ' box.
                MaskedTextBoxSecond.Clear()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MaskedTextBoxFirst_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBoxFirst.TextChanged
        Dim num As Integer
        Try
            If Me.MaskedTextBoxFirst.Text.Length > 0 Then
                ' CInt throws on text it cannot parse, and the empty Catch ignores that, so only
                ' parsable values are checked; for example, 300 is replaced by 255, which is
                ' converted to the text "255".
                num = CInt(Me.MaskedTextBoxFirst.Text)
                If num > 255 Then
                    Me.MaskedTextBoxFirst.Text = 255
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MaskedTextBoxFourth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBoxFourth.TextChanged
        Dim num As Integer
        Try
            If Me.MaskedTextBoxFourth.Text.Length > 0 Then
                num = CInt(Me.MaskedTextBoxFourth.Text)
                If num > 255 Then
                    Me.MaskedTextBoxFourth.Text = 255
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MaskedTextBoxSecond_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextBoxSecond.KeyDown
        Try
            If e.KeyCode = Keys.Decimal Or e.KeyCode = Keys.OemPeriod Then
                e.Handled = False
                Me.MaskedTextBoxThird.Focus()
                MaskedTextBoxThird.Clear()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MaskedTextBoxSecond_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBoxSecond.TextChanged
        Dim num As Integer
        Try
            If Me.MaskedTextBoxSecond.Text.Length > 0 Then
                num = CInt(Me.MaskedTextBoxSecond.Text)
                If num > 255 Then
                    Me.MaskedTextBoxSecond.Text = 255
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MaskedTextBoxThird_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextBoxThird.KeyDown
        Try
            If e.KeyCode = Keys.Decimal Or e.KeyCode = Keys.OemPeriod Then
                e.Handled = False
                Me.MaskedTextBoxFourth.Focus()
                MaskedTextBoxFourth.Clear()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MaskedTextBoxThird_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBoxThird.TextChanged
        Dim num As Integer
        Try
            If Me.MaskedTextBoxThird.Text.Length > 0 Then
                num = CInt(Me.MaskedTextBoxThird.Text)
                If num > 255 Then
                    Me.MaskedTextBoxThird.Text = 255
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Function GetIP() As String
        Dim result As String

        Try
            result = String.Format("{0}.{1}.{2}.{3}", CInt(Me.MaskedTextBoxFirst.Text), CInt(Me.MaskedTextBoxSecond.Text), CInt(Me.MaskedTextBoxThird.Text), CInt(Me.MaskedTextBoxFourth.Text))
        Catch ex As Exception
            result = Nothing
        End Try

        Return result
    End Function

    Public Sub SetIP(ipStr As String)
        Dim arry As String()
        Try

            ' Input that is Nothing, empty, has no dot, or splits into other than four parts
            ' leaves all boxes unchanged.
            If ipStr IsNot Nothing Then
                If ipStr.Length > 0 Then
                    If ipStr.Contains(".") Then
                        arry = ipStr.Split("."c)
                        If arry.Length = 4 Then
                            MaskedTextBoxFirst.Text = CInt(arry(0)).ToString("d3")
                            MaskedTextBoxSecond.Text = CInt(arry(1)).ToString("d3")
                            MaskedTextBoxThird.Text = CInt(arry(2)).ToString("d3")
                            MaskedTextBoxFourth.Text = CInt(arry(3)).ToString("d3")
                        End If
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reading can return Nothing, and writing malformed text is silently ignored.
    ''' </summary>
    Public Property IP As String
        Get
            Return GetIP()
        End Get
        Set(ByVal value As String)
            SetIP(value)
        End Set
    End Property


End Class
