Partial Public Class BaL
    Inherits Form

    '-------------------------------------------------------------------------------
    '
    '   Textboxes Proporties Validation
    '
    '-------------------------------------------------------------------------------
    Private Sub textBoxAgility_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxAgility.TextChanged, textBoxAttack.TextChanged, textBoxDefence.TextChanged, textBoxBalance.TextChanged, textBoxStamina.TextChanged, textBoxSpeed.TextChanged, textBoxAcc.TextChanged, textBoxResponse.TextChanged
        ' Runs on every edit of textBoxAgility, textBoxAttack, textBoxDefence, textBoxBalance,
        ' textBoxStamina, textBoxSpeed, textBoxAcc and textBoxResponse (the ability bytes that carry
        ' position flags) and rewrites the box in place. Text that is not a
        ' whole number is wiped, values below 1 become 1, values above 99 become 99, and the box is
        ' coloured by rating band.
        If TypeOf sender Is TextBox Then
            Dim textBoxChanged As TextBox = DirectCast(sender, TextBox)
            ' The colour is reset first. A value with no band below, such as 1 to 74, or a wiped
            ' box, must not keep the colour of the previous value.
            textBoxChanged.BackColor = Color.White

            ' Check if the string is an integer number.
            Try
                ' Only the exception matters here. The parsed value is thrown away, and each later
                ' step parses Text again. Empty text, "12.5", letters and numbers beyond the
                ' Integer range all throw, so one bad keystroke clears the whole box.
                Integer.Parse(textBoxChanged.Text)

            Catch
                ' In case that an exception is thrown, we will know that the string
                ' is not an valid number and the textBox will be cleared.
                textBoxChanged.Text = ""
                textBoxChanged.BackColor = Color.White
                Exit Sub

            End Try

            If textBoxChanged.Text = "" Then Exit Sub

            ' Check the range of the integer number.
            If Integer.Parse(textBoxChanged.Text) < 1 Then
                ' Assigning Text raises TextChanged again, so this handler runs once more on "1"
                ' before going on. The later steps parse Text again and so see "1". For example
                ' "0" or "-7" ends as "1" on a white background.
                textBoxChanged.Text = "1"
            End If

            If Integer.Parse(textBoxChanged.Text) > 99 Then
                textBoxChanged.Text = "99"
            End If

            ' Set the background color based on the value.
            Select Case Integer.Parse(textBoxChanged.Text)

                Case Is < 0, Is > 100
                    ' Out of range
                    textBoxChanged.BackColor = Color.White

                ' The bands are tested on the text as it stands after the range steps. Values from
                ' 1 to 74 match no case and keep the white set at the start.
                Case 75 To 79
                    ' Light Green (Very Good)
                    textBoxChanged.BackColor = Color.GreenYellow

                Case 80 To 89
                    ' Yellow (Good)
                    textBoxChanged.BackColor = Color.Yellow

                Case 90 To 94
                    ' Orange (OK)
                    textBoxChanged.BackColor = Color.Orange

                Case 95 To 99
                    ' Red (Bad)
                    textBoxChanged.BackColor = Color.Red

                Case Is > 99
                    ' Too big, truncate it.
                    textBoxChanged.Text = "99"

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same rules as the handler for textBoxAgility, applied to textBoxDribleAcc. The colour is
    ''' reset first, bad text is wiped, values below 1 become 1, and 1 to 74 stays white.
    ''' </summary>
    Private Sub textBoxDribleAcc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxDribleAcc.TextChanged
        If TypeOf sender Is TextBox Then
            Dim textBoxChanged As TextBox = DirectCast(sender, TextBox)
            textBoxChanged.BackColor = Color.White

            ' Check if the string is an integer number.
            Try
                Integer.Parse(textBoxChanged.Text)

            Catch
                ' In case that an exception is thrown, we will know that the string
                ' is not an valid number and the textBox will be cleared.
                textBoxChanged.Text = ""
                textBoxChanged.BackColor = Color.White
                Exit Sub

            End Try

            If textBoxChanged.Text = "" Then Exit Sub

            ' Check the range of the integer number.
            If Integer.Parse(textBoxChanged.Text) < 1 Then
                ' Assigning Text raises TextChanged again, so the handler runs once more on "1"
                ' and the steps after this see "1".
                textBoxChanged.Text = "1"
            End If

            If Integer.Parse(textBoxChanged.Text) > 99 Then
                textBoxChanged.Text = "99"
            End If

            ' Set the background color based on the value.
            Select Case Integer.Parse(textBoxChanged.Text)

                Case Is < 0, Is > 100
                    ' Out of range
                    textBoxChanged.BackColor = Color.White

                Case 75 To 79
                    ' Light Green (Very Good)
                    textBoxChanged.BackColor = Color.GreenYellow

                Case 80 To 89
                    ' Yellow (Good)
                    textBoxChanged.BackColor = Color.Yellow

                Case 90 To 94
                    ' Orange (OK)
                    textBoxChanged.BackColor = Color.Orange

                Case 95 To 99
                    ' Red (Bad)
                    textBoxChanged.BackColor = Color.Red

                Case Is > 99
                    ' Too big, truncate it.
                    textBoxChanged.Text = "99"

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same rules as the handler for textBoxAgility, applied to textBoxDribleSpd. The colour is
    ''' reset first, bad text is wiped, values below 1 become 1, and 1 to 74 stays white.
    ''' </summary>
    Private Sub textBoxDribleSpd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxDribleSpd.TextChanged
        If TypeOf sender Is TextBox Then
            Dim textBoxChanged As TextBox = DirectCast(sender, TextBox)
            textBoxChanged.BackColor = Color.White

            ' Check if the string is an integer number.
            Try
                Integer.Parse(textBoxChanged.Text)

            Catch
                ' In case that an exception is thrown, we will know that the string
                ' is not an valid number and the textBox will be cleared.
                textBoxChanged.Text = ""
                textBoxChanged.BackColor = Color.White
                Exit Sub

            End Try

            If textBoxChanged.Text = "" Then Exit Sub

            ' Check the range of the integer number.
            If Integer.Parse(textBoxChanged.Text) < 1 Then
                ' Assigning Text raises TextChanged again, so the handler runs once more on "1"
                ' and the steps after this see "1".
                textBoxChanged.Text = "1"
            End If

            If Integer.Parse(textBoxChanged.Text) > 99 Then
                textBoxChanged.Text = "99"
            End If

            ' Set the background color based on the value.
            Select Case Integer.Parse(textBoxChanged.Text)

                Case Is < 0, Is > 100
                    ' Out of range
                    textBoxChanged.BackColor = Color.White

                Case 75 To 79
                    ' Light Green (Very Good)
                    textBoxChanged.BackColor = Color.GreenYellow

                Case 80 To 89
                    ' Yellow (Good)
                    textBoxChanged.BackColor = Color.Yellow

                Case 90 To 94
                    ' Orange (OK)
                    textBoxChanged.BackColor = Color.Orange

                Case 95 To 99
                    ' Red (Bad)
                    textBoxChanged.BackColor = Color.Red

                Case Is > 99
                    ' Too big, truncate it.
                    textBoxChanged.Text = "99"

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same rules as the handler for textBoxAgility, applied to textBoxShortPassAcc. The colour is
    ''' reset first, bad text is wiped, values below 1 become 1, and 1 to 74 stays white.
    ''' </summary>
    Private Sub textBoxShortPassAcc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxShortPassAcc.TextChanged
        If TypeOf sender Is TextBox Then
            Dim textBoxChanged As TextBox = DirectCast(sender, TextBox)
            textBoxChanged.BackColor = Color.White

            ' Check if the string is an integer number.
            Try
                Integer.Parse(textBoxChanged.Text)

            Catch
                ' In case that an exception is thrown, we will know that the string
                ' is not an valid number and the textBox will be cleared.
                textBoxChanged.Text = ""
                textBoxChanged.BackColor = Color.White
                Exit Sub

            End Try

            If textBoxChanged.Text = "" Then Exit Sub

            ' Check the range of the integer number.
            If Integer.Parse(textBoxChanged.Text) < 1 Then
                ' Assigning Text raises TextChanged again, so the handler runs once more on "1"
                ' and the steps after this see "1".
                textBoxChanged.Text = "1"
            End If

            If Integer.Parse(textBoxChanged.Text) > 99 Then
                textBoxChanged.Text = "99"
            End If

            ' Set the background color based on the value.
            Select Case Integer.Parse(textBoxChanged.Text)

                Case Is < 0, Is > 100
                    ' Out of range
                    textBoxChanged.BackColor = Color.White

                Case 75 To 79
                    ' Light Green (Very Good)
                    textBoxChanged.BackColor = Color.GreenYellow

                Case 80 To 89
                    ' Yellow (Good)
                    textBoxChanged.BackColor = Color.Yellow

                Case 90 To 94
                    ' Orange (OK)
                    textBoxChanged.BackColor = Color.Orange

                Case 95 To 99
                    ' Red (Bad)
                    textBoxChanged.BackColor = Color.Red

                Case Is > 99
                    ' Too big, truncate it.
                    textBoxChanged.Text = "99"

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same rules as the handler for textBoxAgility, applied to textBoxShortPassSpd. The colour is
    ''' reset first, bad text is wiped, values below 1 become 1, and 1 to 74 stays white.
    ''' </summary>
    Private Sub textBoxShortPassSpd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxShortPassSpd.TextChanged
        If TypeOf sender Is TextBox Then
            Dim textBoxChanged As TextBox = DirectCast(sender, TextBox)
            textBoxChanged.BackColor = Color.White

            ' Check if the string is an integer number.
            Try
                Integer.Parse(textBoxChanged.Text)

            Catch
                ' In case that an exception is thrown, we will know that the string
                ' is not an valid number and the textBox will be cleared.
                textBoxChanged.Text = ""
                textBoxChanged.BackColor = Color.White
                Exit Sub

            End Try

            If textBoxChanged.Text = "" Then Exit Sub

            ' Check the range of the integer number.
            If Integer.Parse(textBoxChanged.Text) < 1 Then
                ' Assigning Text raises TextChanged again, so the handler runs once more on "1"
                ' and the steps after this see "1".
                textBoxChanged.Text = "1"
            End If

            If Integer.Parse(textBoxChanged.Text) > 99 Then
                textBoxChanged.Text = "99"
            End If

            ' Set the background color based on the value.
            Select Case Integer.Parse(textBoxChanged.Text)

                Case Is < 0, Is > 100
                    ' Out of range
                    textBoxChanged.BackColor = Color.White

                Case 75 To 79
                    ' Light Green (Very Good)
                    textBoxChanged.BackColor = Color.GreenYellow

                Case 80 To 89
                    ' Yellow (Good)
                    textBoxChanged.BackColor = Color.Yellow

                Case 90 To 94
                    ' Orange (OK)
                    textBoxChanged.BackColor = Color.Orange

                Case 95 To 99
                    ' Red (Bad)
                    textBoxChanged.BackColor = Color.Red

                Case Is > 99
                    ' Too big, truncate it.
                    textBoxChanged.Text = "99"

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same rules as the handler for textBoxAgility, applied to textBoxLongPassAcc. The colour is
    ''' reset first, bad text is wiped, values below 1 become 1, and 1 to 74 stays white.
    ''' </summary>
    Private Sub textBoxLongPassAcc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxLongPassAcc.TextChanged
        If TypeOf sender Is TextBox Then
            Dim textBoxChanged As TextBox = DirectCast(sender, TextBox)
            textBoxChanged.BackColor = Color.White

            ' Check if the string is an integer number.
            Try
                Integer.Parse(textBoxChanged.Text)

            Catch
                ' In case that an exception is thrown, we will know that the string
                ' is not an valid number and the textBox will be cleared.
                textBoxChanged.Text = ""
                textBoxChanged.BackColor = Color.White
                Exit Sub

            End Try

            If textBoxChanged.Text = "" Then Exit Sub

            ' Check the range of the integer number.
            If Integer.Parse(textBoxChanged.Text) < 1 Then
                ' Assigning Text raises TextChanged again, so the handler runs once more on "1"
                ' and the steps after this see "1".
                textBoxChanged.Text = "1"
            End If

            If Integer.Parse(textBoxChanged.Text) > 99 Then
                textBoxChanged.Text = "99"
            End If

            ' Set the background color based on the value.
            Select Case Integer.Parse(textBoxChanged.Text)

                Case Is < 0, Is > 100
                    ' Out of range
                    textBoxChanged.BackColor = Color.White

                Case 75 To 79
                    ' Light Green (Very Good)
                    textBoxChanged.BackColor = Color.GreenYellow

                Case 80 To 89
                    ' Yellow (Good)
                    textBoxChanged.BackColor = Color.Yellow

                Case 90 To 94
                    ' Orange (OK)
                    textBoxChanged.BackColor = Color.Orange

                Case 95 To 99
                    ' Red (Bad)
                    textBoxChanged.BackColor = Color.Red

                Case Is > 99
                    ' Too big, truncate it.
                    textBoxChanged.Text = "99"

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same rules as the handler for textBoxAgility, applied to textBoxLongPassSpd. The colour is
    ''' reset first, bad text is wiped, values below 1 become 1, and 1 to 74 stays white.
    ''' </summary>
    Private Sub textBoxLongPassSpd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxLongPassSpd.TextChanged
        If TypeOf sender Is TextBox Then
            Dim textBoxChanged As TextBox = DirectCast(sender, TextBox)
            textBoxChanged.BackColor = Color.White

            ' Check if the string is an integer number.
            Try
                Integer.Parse(textBoxChanged.Text)

            Catch
                ' In case that an exception is thrown, we will know that the string
                ' is not an valid number and the textBox will be cleared.
                textBoxChanged.Text = ""
                textBoxChanged.BackColor = Color.White
                Exit Sub

            End Try

            If textBoxChanged.Text = "" Then Exit Sub

            ' Check the range of the integer number.
            If Integer.Parse(textBoxChanged.Text) < 1 Then
                ' Assigning Text raises TextChanged again, so the handler runs once more on "1"
                ' and the steps after this see "1".
                textBoxChanged.Text = "1"
            End If

            If Integer.Parse(textBoxChanged.Text) > 99 Then
                textBoxChanged.Text = "99"
            End If

            ' Set the background color based on the value.
            Select Case Integer.Parse(textBoxChanged.Text)

                Case Is < 0, Is > 100
                    ' Out of range
                    textBoxChanged.BackColor = Color.White

                Case 75 To 79
                    ' Light Green (Very Good)
                    textBoxChanged.BackColor = Color.GreenYellow

                Case 80 To 89
                    ' Yellow (Good)
                    textBoxChanged.BackColor = Color.Yellow

                Case 90 To 94
                    ' Orange (OK)
                    textBoxChanged.BackColor = Color.Orange

                Case 95 To 99
                    ' Red (Bad)
                    textBoxChanged.BackColor = Color.Red

                Case Is > 99
                    ' Too big, truncate it.
                    textBoxChanged.Text = "99"

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same rules as the handler for textBoxAgility, applied to textBoxShotAcc. The colour is reset
    ''' first, bad text is wiped, values below 1 become 1, and 1 to 74 stays white.
    ''' </summary>
    Private Sub textBoxShotAcc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxShotAcc.TextChanged
        If TypeOf sender Is TextBox Then
            Dim textBoxChanged As TextBox = DirectCast(sender, TextBox)
            textBoxChanged.BackColor = Color.White

            ' Check if the string is an integer number.
            Try
                Integer.Parse(textBoxChanged.Text)

            Catch
                ' In case that an exception is thrown, we will know that the string
                ' is not an valid number and the textBox will be cleared.
                textBoxChanged.Text = ""
                textBoxChanged.BackColor = Color.White
                Exit Sub

            End Try

            If textBoxChanged.Text = "" Then Exit Sub

            ' Check the range of the integer number.
            If Integer.Parse(textBoxChanged.Text) < 1 Then
                ' Assigning Text raises TextChanged again, so the handler runs once more on "1"
                ' and the steps after this see "1".
                textBoxChanged.Text = "1"
            End If

            If Integer.Parse(textBoxChanged.Text) > 99 Then
                textBoxChanged.Text = "99"
            End If

            ' Set the background color based on the value.
            Select Case Integer.Parse(textBoxChanged.Text)

                Case Is < 0, Is > 100
                    ' Out of range
                    textBoxChanged.BackColor = Color.White

                Case 75 To 79
                    ' Light Green (Very Good)
                    textBoxChanged.BackColor = Color.GreenYellow

                Case 80 To 89
                    ' Yellow (Good)
                    textBoxChanged.BackColor = Color.Yellow

                Case 90 To 94
                    ' Orange (OK)
                    textBoxChanged.BackColor = Color.Orange

                Case 95 To 99
                    ' Red (Bad)
                    textBoxChanged.BackColor = Color.Red

                Case Is > 99
                    ' Too big, truncate it.
                    textBoxChanged.Text = "99"

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same rules as the handler for textBoxAgility, applied to textBoxShotPwr. The colour is reset
    ''' first, bad text is wiped, values below 1 become 1, and 1 to 74 stays white.
    ''' </summary>
    Private Sub textBoxShotPwr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxShotPwr.TextChanged
        If TypeOf sender Is TextBox Then
            Dim textBoxChanged As TextBox = DirectCast(sender, TextBox)
            textBoxChanged.BackColor = Color.White

            ' Check if the string is an integer number.
            Try
                Integer.Parse(textBoxChanged.Text)

            Catch
                ' In case that an exception is thrown, we will know that the string
                ' is not an valid number and the textBox will be cleared.
                textBoxChanged.Text = ""
                textBoxChanged.BackColor = Color.White
                Exit Sub

            End Try

            If textBoxChanged.Text = "" Then Exit Sub

            ' Check the range of the integer number.
            If Integer.Parse(textBoxChanged.Text) < 1 Then
                ' Assigning Text raises TextChanged again, so the handler runs once more on "1"
                ' and the steps after this see "1".
                textBoxChanged.Text = "1"
            End If

            If Integer.Parse(textBoxChanged.Text) > 99 Then
                textBoxChanged.Text = "99"
            End If

            ' Set the background color based on the value.
            Select Case Integer.Parse(textBoxChanged.Text)

                Case Is < 0, Is > 100
                    ' Out of range
                    textBoxChanged.BackColor = Color.White

                Case 75 To 79
                    ' Light Green (Very Good)
                    textBoxChanged.BackColor = Color.GreenYellow

                Case 80 To 89
                    ' Yellow (Good)
                    textBoxChanged.BackColor = Color.Yellow

                Case 90 To 94
                    ' Orange (OK)
                    textBoxChanged.BackColor = Color.Orange

                Case 95 To 99
                    ' Red (Bad)
                    textBoxChanged.BackColor = Color.Red

                Case Is > 99
                    ' Too big, truncate it.
                    textBoxChanged.Text = "99"

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same rules as the handler for textBoxAgility, applied to textBoxShotTech. The colour is
    ''' reset first, bad text is wiped, values below 1 become 1, and 1 to 74 stays white.
    ''' </summary>
    Private Sub textBoxShotTech_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxShotTech.TextChanged
        If TypeOf sender Is TextBox Then
            Dim textBoxChanged As TextBox = DirectCast(sender, TextBox)
            textBoxChanged.BackColor = Color.White

            ' Check if the string is an integer number.
            Try
                Integer.Parse(textBoxChanged.Text)

            Catch
                ' In case that an exception is thrown, we will know that the string
                ' is not an valid number and the textBox will be cleared.
                textBoxChanged.Text = ""
                textBoxChanged.BackColor = Color.White
                Exit Sub

            End Try

            If textBoxChanged.Text = "" Then Exit Sub

            ' Check the range of the integer number.
            If Integer.Parse(textBoxChanged.Text) < 1 Then
                ' Assigning Text raises TextChanged again, so the handler runs once more on "1"
                ' and the steps after this see "1".
                textBoxChanged.Text = "1"
            End If

            If Integer.Parse(textBoxChanged.Text) > 99 Then
                textBoxChanged.Text = "99"
            End If

            ' Set the background color based on the value.
            Select Case Integer.Parse(textBoxChanged.Text)

                Case Is < 0, Is > 100
                    ' Out of range
                    textBoxChanged.BackColor = Color.White

                Case 75 To 79
                    ' Light Green (Very Good)
                    textBoxChanged.BackColor = Color.GreenYellow

                Case 80 To 89
                    ' Yellow (Good)
                    textBoxChanged.BackColor = Color.Yellow

                Case 90 To 94
                    ' Orange (OK)
                    textBoxChanged.BackColor = Color.Orange

                Case 95 To 99
                    ' Red (Bad)
                    textBoxChanged.BackColor = Color.Red

                Case Is > 99
                    ' Too big, truncate it.
                    textBoxChanged.Text = "99"

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same rules as the handler for textBoxAgility, applied to textBoxFKAcc. The colour is reset
    ''' first, bad text is wiped, values below 1 become 1, and 1 to 74 stays white.
    ''' </summary>
    Private Sub textBoxFKAcc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxFKAcc.TextChanged
        If TypeOf sender Is TextBox Then
            Dim textBoxChanged As TextBox = DirectCast(sender, TextBox)
            textBoxChanged.BackColor = Color.White

            ' Check if the string is an integer number.
            Try
                Integer.Parse(textBoxChanged.Text)

            Catch
                ' In case that an exception is thrown, we will know that the string
                ' is not an valid number and the textBox will be cleared.
                textBoxChanged.Text = ""
                textBoxChanged.BackColor = Color.White
                Exit Sub

            End Try

            If textBoxChanged.Text = "" Then Exit Sub

            ' Check the range of the integer number.
            If Integer.Parse(textBoxChanged.Text) < 1 Then
                ' Assigning Text raises TextChanged again, so the handler runs once more on "1"
                ' and the steps after this see "1".
                textBoxChanged.Text = "1"
            End If

            If Integer.Parse(textBoxChanged.Text) > 99 Then
                textBoxChanged.Text = "99"
            End If

            ' Set the background color based on the value.
            Select Case Integer.Parse(textBoxChanged.Text)

                Case Is < 0, Is > 100
                    ' Out of range
                    textBoxChanged.BackColor = Color.White

                Case 75 To 79
                    ' Light Green (Very Good)
                    textBoxChanged.BackColor = Color.GreenYellow

                Case 80 To 89
                    ' Yellow (Good)
                    textBoxChanged.BackColor = Color.Yellow

                Case 90 To 94
                    ' Orange (OK)
                    textBoxChanged.BackColor = Color.Orange

                Case 95 To 99
                    ' Red (Bad)
                    textBoxChanged.BackColor = Color.Red

                Case Is > 99
                    ' Too big, truncate it.
                    textBoxChanged.Text = "99"

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same rules as the handler for textBoxAgility, applied to textBoxSwerveCurving. The colour is
    ''' reset first, bad text is wiped, values below 1 become 1, and 1 to 74 stays white.
    ''' </summary>
    Private Sub textBoxSwerveCurving_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxSwerveCurving.TextChanged
        If TypeOf sender Is TextBox Then
            Dim textBoxChanged As TextBox = DirectCast(sender, TextBox)
            textBoxChanged.BackColor = Color.White

            ' Check if the string is an integer number.
            Try
                Integer.Parse(textBoxChanged.Text)

            Catch
                ' In case that an exception is thrown, we will know that the string
                ' is not an valid number and the textBox will be cleared.
                textBoxChanged.Text = ""
                textBoxChanged.BackColor = Color.White
                Exit Sub

            End Try

            If textBoxChanged.Text = "" Then Exit Sub

            ' Check the range of the integer number.
            If Integer.Parse(textBoxChanged.Text) < 1 Then
                ' Assigning Text raises TextChanged again, so the handler runs once more on "1"
                ' and the steps after this see "1".
                textBoxChanged.Text = "1"
            End If

            If Integer.Parse(textBoxChanged.Text) > 99 Then
                textBoxChanged.Text = "99"
            End If

            ' Set the background color based on the value.
            Select Case Integer.Parse(textBoxChanged.Text)

                Case Is < 0, Is > 100
                    ' Out of range
                    textBoxChanged.BackColor = Color.White

                Case 75 To 79
                    ' Light Green (Very Good)
                    textBoxChanged.BackColor = Color.GreenYellow

                Case 80 To 89
                    ' Yellow (Good)
                    textBoxChanged.BackColor = Color.Yellow

                Case 90 To 94
                    ' Orange (OK)
                    textBoxChanged.BackColor = Color.Orange

                Case 95 To 99
                    ' Red (Bad)
                    textBoxChanged.BackColor = Color.Red

                Case Is > 99
                    ' Too big, truncate it.
                    textBoxChanged.Text = "99"

            End Select
        End If
    End Sub

End Class
