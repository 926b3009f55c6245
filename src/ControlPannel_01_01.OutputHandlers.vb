' Event handlers and helpers for a user control's output panel. Each output-4 scene scroll bar
' handler first calls Update_Light_Level_Labels, then scales the bar position by 2.55 and stores
' it as a hex level string in a class field that other members of the class share. Each output's
' channel value decides whether that output's master control is shown. The DSI and DALI radio
' buttons of the four outputs are linked so that choosing a type on one output chooses it on all
' four, and two helpers convert between a hex level and a percentage with the same 2.55 scale.
Partial Public Class ControlPannel_01_01
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Position 0 gives "00", 20 gives CInt(51.0) = 51 = "33", and 100 gives 255 = "FF"; "X2" pads
    ''' to at least two uppercase hex digits, and any exception during the conversion stores "00"
    ''' instead.
    ''' </summary>
    Private Sub hsbOP4Scene5_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene5.Scroll
        Update_Light_Level_Labels()
        Try
            Dim a As Integer = CInt(2.55 * hsbOP4Scene5.Value)
            strChan4Scene5Level = a.ToString("X2")
        Catch ex As Exception
            strChan4Scene5Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Same scaling as the scene 5 handler, written to the scene 4 level field.
    ''' </summary>
    Private Sub hsbOP4Scene4_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene4.Scroll
        Update_Light_Level_Labels()
        Try
            Dim a As Integer = CInt(2.55 * hsbOP4Scene4.Value)
            strChan4Scene4Level = a.ToString("X2")
        Catch ex As Exception
            strChan4Scene4Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Same scaling as the scene 5 handler, written to the scene 3 level field.
    ''' </summary>
    Private Sub hsbOP4Scene3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene3.Scroll
        Update_Light_Level_Labels()
        Try
            Dim a As Integer = CInt(2.55 * hsbOP4Scene3.Value)
            strChan4Scene3Level = a.ToString("X2")
        Catch ex As Exception
            strChan4Scene3Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Same scaling as the scene 5 handler, written to the scene 2 level field.
    ''' </summary>
    Private Sub hsbOP4Scene2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene2.Scroll
        Update_Light_Level_Labels()
        Try
            Dim a As Integer = CInt(2.55 * hsbOP4Scene2.Value)
            strChan4Scene2Level = a.ToString("X2")
        Catch ex As Exception
            strChan4Scene2Level = "00"
        End Try
    End Sub

    ''' <summary>
    ''' Same scaling as the scene 5 handler, written to the scene 7 level field.
    ''' </summary>
    Private Sub hsbOP4Scene7_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbOP4Scene7.Scroll
        Update_Light_Level_Labels()
        Try
            Dim a As Integer = CInt(2.55 * hsbOP4Scene7.Value)
            strChan4Scene7Level = a.ToString("X2")
        Catch ex As Exception
            strChan4Scene7Level = "00"
        End Try
    End Sub


    ''' <summary>
    ''' The master control is visible only while the channel value is exactly 1, and any other
    ''' value, including 0, hides it.
    ''' </summary>
    Private Sub Output1Channel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Output1Channel.ValueChanged
        If Output1Channel.Value = 1 Then
            Output1Master.Visible = True
        Else
            Output1Master.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule as output 1: the master control shows only at channel value 1.
    ''' </summary>
    Private Sub Output2Channel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Output2Channel.ValueChanged
        If Output2Channel.Value = 1 Then
            Output2Master.Visible = True
        Else
            Output2Master.Visible = False
        End If
    End Sub

    Private Sub Output3Channel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Output3Channel.ValueChanged
        If Output3Channel.Value = 1 Then
            Output3Master.Visible = True
        Else
            Output3Master.Visible = False
        End If
    End Sub

    Private Sub Output4Channel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Output4Channel.ValueChanged
        If Output4Channel.Value = 1 Then
            Output4Master.Visible = True
        Else
            Output4Master.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Checking the other three buttons raises their CheckedChanged handlers, which set this button
    ''' again. It is already checked, so no further event fires and the chain stops. Unchecking does
    ''' nothing here.
    ''' </summary>
    Private Sub rbOP1_DSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP1_DSI.CheckedChanged
        If rbOP1_DSI.Checked = True Then
            rbOP2_DSI.Checked = True
            rbOP3_DSI.Checked = True
            rbOP4_DSI.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the output 1 DSI handler so that a DSI choice on any output spreads to all four.
    ''' </summary>
    Private Sub rbOP2_DSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP2_DSI.CheckedChanged
        If rbOP2_DSI.Checked = True Then
            rbOP1_DSI.Checked = True
            rbOP3_DSI.Checked = True
            rbOP4_DSI.Checked = True
        End If
    End Sub

    Private Sub rbOP3_DSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP3_DSI.CheckedChanged
        If rbOP3_DSI.Checked = True Then
            rbOP1_DSI.Checked = True
            rbOP2_DSI.Checked = True
            rbOP4_DSI.Checked = True
        End If
    End Sub

    Private Sub rbOP4_DSI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP4_DSI.CheckedChanged
        If rbOP4_DSI.Checked = True Then
            rbOP1_DSI.Checked = True
            rbOP2_DSI.Checked = True
            rbOP3_DSI.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Works like the DSI handlers: a DALI choice on output 1 checks DALI on outputs 2 to 4, and
    ''' the repeated events stop once every button is already checked.
    ''' </summary>
    Private Sub rbOP1_DALI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP1_DALI.CheckedChanged
        If rbOP1_DALI.Checked = True Then
            rbOP2_DALI.Checked = True
            rbOP3_DALI.Checked = True
            rbOP4_DALI.Checked = True
        End If
    End Sub

    Private Sub rbOP2_DALI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP2_DALI.CheckedChanged
        If rbOP2_DALI.Checked = True Then
            rbOP1_DALI.Checked = True
            rbOP3_DALI.Checked = True
            rbOP4_DALI.Checked = True
        End If
    End Sub

    Private Sub rbOP3_DALI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP3_DALI.CheckedChanged
        If rbOP3_DALI.Checked = True Then
            rbOP1_DALI.Checked = True
            rbOP2_DALI.Checked = True
            rbOP4_DALI.Checked = True
        End If
    End Sub

    Private Sub rbOP4_DALI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOP4_DALI.CheckedChanged
        If rbOP4_DALI.Checked = True Then
            rbOP1_DALI.Checked = True
            rbOP2_DALI.Checked = True
            rbOP3_DALI.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Parses the string as base-16 Int16, so input that is not hex throws, and nothing here
    ''' catches it.
    ''' </summary>
    Private Function ConvertHexToPercent(ByVal strHex As String) As Integer
        Dim intDec As Integer = Convert.ToInt16(strHex, 16)
        intDec = Convert.ToInt16(strHex, 16)
        ' The factor is 100/255, so "FF" = 255 gives 100 and "80" = 128 gives CInt(50.2) = 50.
        Dim intConvert As Integer = CInt(0.39215686274509803 * intDec)
        Return (intConvert)
    End Function

    ''' <summary>
    ''' Inverse of ConvertHexToPercent with the same 2.55 factor the scroll handlers use: 0 gives 0
    ''' and 100 gives 255.
    ''' </summary>
    Private Function ConvertPercentToDec(ByVal intPercent As Integer) As Integer
        Dim intConvert As Integer = CInt(2.55 * intPercent)
        Return (intConvert)
    End Function

    Private Sub OP1_OutputSettings_Relay_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OP1_OutputSettings_Relay.EnabledChanged

    End Sub

    Private Sub ControlPannel_01_01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
