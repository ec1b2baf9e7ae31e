''' <summary>
''' Builds a hex colour code and a preview swatch from three sliders. One handler serves all three
''' trackbars, so moving any one of them re-reads every slider. Each 0–15 step is mapped to a
''' doubled hex digit, the "#RRGGBB" text is written, and the swatch colour is set from the same
''' steps. The fields keep the latest step and hex pair for each channel between events. Two menu
''' handlers show the help and about windows.
''' </summary>
Public Class Form1
    Dim redValue As Byte = 0
    Dim redHex As String
    Dim greenValue As Byte = 0
    Dim greenHex As String
    Dim blueValue As Byte = 0
    Dim blueHex As String
    Dim finalValue As String = 0
    Dim finalColor As Color
    Private Sub TrackBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles redTrack.ValueChanged, greenTrack.ValueChanged, blueTrack.ValueChanged
        redValue = redTrack.Value
        ' Each step n becomes the digit n written twice, so the pair equals 17 × n in hex: step 10
        ' gives "AA", which is 170. The string case labels are converted to numbers for comparison
        ' with the Byte. A step outside 0–15 matches no case and leaves redHex as it was.
        Select Case redValue
            Case "0"
                redHex = "00"
            Case "1"
                redHex = "11"
            Case "2"
                redHex = "22"
            Case "3"
                redHex = "33"
            Case "4"
                redHex = "44"
            Case "5"
                redHex = "55"
            Case "6"
                redHex = "66"
            Case "7"
                redHex = "77"
            Case "8"
                redHex = "88"
            Case "9"
                redHex = "99"
            Case "10"
                redHex = "AA"
            Case "11"
                redHex = "BB"
            Case "12"
                redHex = "CC"
            Case "13"
                redHex = "DD"
            Case "14"
                redHex = "EE"
            Case "15"
                redHex = "FF"
        End Select
        ' The green slider uses the same step-to-pair mapping as red.
        greenValue = greenTrack.Value
        Select Case greenValue
            Case "0"
                greenHex = "00"
            Case "1"
                greenHex = "11"
            Case "2"
                greenHex = "22"
            Case "3"
                greenHex = "33"
            Case "4"
                greenHex = "44"
            Case "5"
                greenHex = "55"
            Case "6"
                greenHex = "66"
            Case "7"
                greenHex = "77"
            Case "8"
                greenHex = "88"
            Case "9"
                greenHex = "99"
            Case "10"
                greenHex = "AA"
            Case "11"
                greenHex = "BB"
            Case "12"
                greenHex = "CC"
            Case "13"
                greenHex = "DD"
            Case "14"
                greenHex = "EE"
            Case "15"
                greenHex = "FF"
        End Select
        ' The blue slider uses the same step-to-pair mapping as red.
        blueValue = blueTrack.Value
        Select Case blueValue
            Case "0"
                blueHex = "00"
            Case "1"
                blueHex = "11"
            Case "2"
                blueHex = "22"
            Case "3"
                blueHex = "33"
            Case "4"
                blueHex = "44"
            Case "5"
                blueHex = "55"
            Case "6"
                blueHex = "66"
            Case "7"
                blueHex = "77"
            Case "8"
                blueHex = "88"
            Case "9"
                blueHex = "99"
            Case "10"
                blueHex = "AA"
            Case "11"
                blueHex = "BB"
            Case "12"
                blueHex = "CC"
            Case "13"
                blueHex = "DD"
            Case "14"
                blueHex = "EE"
            Case "15"
                blueHex = "FF"
        End Select
        ' Each channel contributes exactly two digits, giving a seven-character code such as
        ' "#AA55FF".
        textOutput.Text = "#" & redHex & greenHex & blueHex
        ' Multiplying by 17 turns steps 0–15 into 0–255, so the swatch matches the text: step 15
        ' gives 255 (FF) and step 3 gives 51 (33).
        colorOutput.BackColor = Color.FromArgb(17 * redValue, 17 * greenValue, 17 * blueValue)
    End Sub
    Private Sub helpMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpMenuItem.Click
        Help.Show()
    End Sub
    Private Sub aboutMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aboutMenuItem.Click
        About.Show()
    End Sub
End Class
