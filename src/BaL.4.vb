Partial Public Class BaL
    Inherits System.Windows.Forms.Form

#Region "Ability Textboxes"


    ''' <summary>
    ''' Checks the heading box on every edit. Non-numbers are cleared, values are forced into range,
    ''' and the box is colored by band. Assigning Text here raises TextChanged again, so each
    ''' correction is checked again by a nested call.
    ''' </summary>
    Private Sub textBoxHeading_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxHeading.TextChanged
        If Not (TypeOf sender Is System.Windows.Forms.TextBox) Then
            Return
        End If

        Dim textbox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim max As Integer

        ' The color is reset first so a value that drops out of a band does not keep its old
        ' color. Anything below 75 stays white.
        textbox.BackColor = Color.White

        ' Letters, a lone sign and numbers beyond the Int32 range all throw here, and the box is
        ' cleared.
        Try
            Int32.Parse(textbox.Text)
        Catch
            textbox.Text = ""
            textbox.BackColor = Color.White
            Exit Sub
        End Try

        If textbox.Text = "" Then 'pusta komórka wyszarzana jest na biało
            Exit Sub
        End If

        ' Zero and negative entries become 1, the lowest value kept.
        If Int32.Parse(textbox.Text) < 1 Then 'nic nie może być mniejsze niż 1
            textbox.Text = "1"
        End If

        ' The text is turned into a number for the subtraction, so 150 becomes 22. For 300 the
        ' result is 172, and the nested call then takes it down to 44. Entries from 100 to 127 go
        ' below 1, and the nested call then sets them to 1.
        If Int32.Parse(textbox.Text) > 99 Then 'kiedy nastąpi zmiana na 9 w miejsce dziesiątek, wartość jest o 128 mniejsze, i tak na każdej pozycji, tu na 8
            textbox.Text = (textbox.Text - 128)
        End If

        If Int32.Parse(textbox.Text) < 0 Or Int32.Parse(textbox.Text) > 100 Then
            textbox.BackColor = Color.White
        ElseIf Int32.Parse(textbox.Text) >= 75 And Int32.Parse(textbox.Text) < 80 Then
            textbox.BackColor = Color.GreenYellow
        ElseIf Int32.Parse(textbox.Text) >= 80 And Int32.Parse(textbox.Text) < 90 Then
            textbox.BackColor = Color.Yellow
        ElseIf Int32.Parse(textbox.Text) >= 90 And Int32.Parse(textbox.Text) < 95 Then
            textbox.BackColor = Color.Orange
        ElseIf Int32.Parse(textbox.Text) >= 95 And Int32.Parse(textbox.Text) < 100 Then
            textbox.BackColor = Color.Red
        ElseIf Int32.Parse(textbox.Text) > 99 Then
            max = 99
            textbox.Text = max.ToString
        End If

        Exit Sub

    End Sub

    ''' <summary>
    ''' Same rules and bands as the heading box, applied to the jump box.
    ''' </summary>
    Private Sub textBoxJump_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxJump.TextChanged
        If Not (TypeOf sender Is System.Windows.Forms.TextBox) Then
            Return
        End If

        Dim textbox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim max As Integer

        textbox.BackColor = Color.White

        Try
            Int32.Parse(textbox.Text)
        Catch
            textbox.Text = ""
            textbox.BackColor = Color.White
            Exit Sub
        End Try

        If textbox.Text = "" Then 'pusta komórka wyszarzana jest na biało
            Exit Sub
        End If

        If Int32.Parse(textbox.Text) < 1 Then 'nic nie może być mniejsze niż 1
            textbox.Text = "1"
        End If

        If Int32.Parse(textbox.Text) > 99 Then 'kiedy nastąpi zmiana na 9 w miejsce dziesiątek, wartość jest o 128 mniejsze, i tak na każdej pozycji, tu na 8
            textbox.Text = (textbox.Text - 128)
        End If

        If Int32.Parse(textbox.Text) < 0 Or Int32.Parse(textbox.Text) > 100 Then
            textbox.BackColor = Color.White
        ElseIf Int32.Parse(textbox.Text) >= 75 And Int32.Parse(textbox.Text) < 80 Then
            textbox.BackColor = Color.GreenYellow
        ElseIf Int32.Parse(textbox.Text) >= 80 And Int32.Parse(textbox.Text) < 90 Then
            textbox.BackColor = Color.Yellow
        ElseIf Int32.Parse(textbox.Text) >= 90 And Int32.Parse(textbox.Text) < 95 Then
            textbox.BackColor = Color.Orange
        ElseIf Int32.Parse(textbox.Text) >= 95 And Int32.Parse(textbox.Text) < 100 Then
            textbox.BackColor = Color.Red
        ElseIf Int32.Parse(textbox.Text) > 99 Then
            max = 99
            textbox.Text = max.ToString
        End If

        Exit Sub

    End Sub

    ''' <summary>
    ''' Same rules and bands as the heading box, applied to the technique box.
    ''' </summary>
    Private Sub textBoxTechnique_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxTechnique.TextChanged
        If Not (TypeOf sender Is System.Windows.Forms.TextBox) Then
            Return
        End If

        Dim textbox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim max As Integer

        textbox.BackColor = Color.White

        Try
            Int32.Parse(textbox.Text)
        Catch
            textbox.Text = ""
            textbox.BackColor = Color.White
            Exit Sub
        End Try

        If textbox.Text = "" Then 'pusta komórka wyszarzana jest na biało
            Exit Sub
        End If

        If Int32.Parse(textbox.Text) < 1 Then 'nic nie może być mniejsze niż 1
            textbox.Text = "1"
        End If

        If Int32.Parse(textbox.Text) > 99 Then 'kiedy nastąpi zmiana na 9 w miejsce dziesiątek, wartość jest o 128 mniejsze, i tak na każdej pozycji, tu na 8
            textbox.Text = (textbox.Text - 128)
        End If

        If Int32.Parse(textbox.Text) < 0 Or Int32.Parse(textbox.Text) > 100 Then
            textbox.BackColor = Color.White
        ElseIf Int32.Parse(textbox.Text) >= 75 And Int32.Parse(textbox.Text) < 80 Then
            textbox.BackColor = Color.GreenYellow
        ElseIf Int32.Parse(textbox.Text) >= 80 And Int32.Parse(textbox.Text) < 90 Then
            textbox.BackColor = Color.Yellow
        ElseIf Int32.Parse(textbox.Text) >= 90 And Int32.Parse(textbox.Text) < 95 Then
            textbox.BackColor = Color.Orange
        ElseIf Int32.Parse(textbox.Text) >= 95 And Int32.Parse(textbox.Text) < 100 Then
            textbox.BackColor = Color.Red
        ElseIf Int32.Parse(textbox.Text) > 99 Then
            max = 99
            textbox.Text = max.ToString
        End If

        Exit Sub

    End Sub

    ''' <summary>
    ''' Same rules and bands as the heading box, applied to the aggression box.
    ''' </summary>
    Private Sub textBoxAgression_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxAgression.TextChanged
        If Not (TypeOf sender Is System.Windows.Forms.TextBox) Then
            Return
        End If

        Dim textbox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim max As Integer

        textbox.BackColor = Color.White

        Try
            Int32.Parse(textbox.Text)
        Catch
            textbox.Text = ""
            textbox.BackColor = Color.White
            Exit Sub
        End Try

        If textbox.Text = "" Then 'pusta komórka wyszarzana jest na biało
            Exit Sub
        End If

        If Int32.Parse(textbox.Text) < 1 Then 'nic nie może być mniejsze niż 1
            textbox.Text = "1"
        End If

        If Int32.Parse(textbox.Text) > 99 Then 'kiedy nastąpi zmiana na 9 w miejsce dziesiątek, wartość jest o 128 mniejsze, i tak na każdej pozycji, tu na 8
            textbox.Text = (textbox.Text - 128)
        End If

        If Int32.Parse(textbox.Text) < 0 Or Int32.Parse(textbox.Text) > 100 Then
            textbox.BackColor = Color.White
        ElseIf Int32.Parse(textbox.Text) >= 75 And Int32.Parse(textbox.Text) < 80 Then
            textbox.BackColor = Color.GreenYellow
        ElseIf Int32.Parse(textbox.Text) >= 80 And Int32.Parse(textbox.Text) < 90 Then
            textbox.BackColor = Color.Yellow
        ElseIf Int32.Parse(textbox.Text) >= 90 And Int32.Parse(textbox.Text) < 95 Then
            textbox.BackColor = Color.Orange
        ElseIf Int32.Parse(textbox.Text) >= 95 And Int32.Parse(textbox.Text) < 100 Then
            textbox.BackColor = Color.Red
        ElseIf Int32.Parse(textbox.Text) > 99 Then
            max = 99
            textbox.Text = max.ToString
        End If

        Exit Sub

    End Sub

    ''' <summary>
    ''' Same rules and bands as the heading box, applied to the mentality box.
    ''' </summary>
    Private Sub textBoxMentality_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxMentality.TextChanged
        If Not (TypeOf sender Is System.Windows.Forms.TextBox) Then
            Return
        End If

        Dim textbox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim max As Integer

        textbox.BackColor = Color.White

        Try
            Int32.Parse(textbox.Text)
        Catch
            textbox.Text = ""
            textbox.BackColor = Color.White
            Exit Sub
        End Try

        If textbox.Text = "" Then 'pusta komórka wyszarzana jest na biało
            Exit Sub
        End If

        If Int32.Parse(textbox.Text) < 1 Then 'nic nie może być mniejsze niż 1
            textbox.Text = "1"
        End If

        If Int32.Parse(textbox.Text) > 99 Then 'kiedy nastąpi zmiana na 9 w miejsce dziesiątek, wartość jest o 128 mniejsze, i tak na każdej pozycji, tu na 8
            textbox.Text = (textbox.Text - 128)
        End If

        If Int32.Parse(textbox.Text) < 0 Or Int32.Parse(textbox.Text) > 100 Then
            textbox.BackColor = Color.White
        ElseIf Int32.Parse(textbox.Text) >= 75 And Int32.Parse(textbox.Text) < 80 Then
            textbox.BackColor = Color.GreenYellow
        ElseIf Int32.Parse(textbox.Text) >= 80 And Int32.Parse(textbox.Text) < 90 Then
            textbox.BackColor = Color.Yellow
        ElseIf Int32.Parse(textbox.Text) >= 90 And Int32.Parse(textbox.Text) < 95 Then
            textbox.BackColor = Color.Orange
        ElseIf Int32.Parse(textbox.Text) >= 95 And Int32.Parse(textbox.Text) < 100 Then
            textbox.BackColor = Color.Red
        ElseIf Int32.Parse(textbox.Text) > 99 Then
            max = 99
            textbox.Text = max.ToString
        End If

        Exit Sub

    End Sub

    ''' <summary>
    ''' Same rules and bands as the heading box, applied to the goalkeeper skill box.
    ''' </summary>
    Private Sub textBoxGKSkill_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxGKSkill.TextChanged
        If Not (TypeOf sender Is System.Windows.Forms.TextBox) Then
            Return
        End If

        Dim textbox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim max As Integer

        textbox.BackColor = Color.White

        Try
            Int32.Parse(textbox.Text)
        Catch
            textbox.Text = ""
            textbox.BackColor = Color.White
            Exit Sub
        End Try

        If textbox.Text = "" Then 'pusta komórka wyszarzana jest na biało
            Exit Sub
        End If

        If Int32.Parse(textbox.Text) < 1 Then 'nic nie może być mniejsze niż 1
            textbox.Text = "1"
        End If

        If Int32.Parse(textbox.Text) > 99 Then 'kiedy nastąpi zmiana na 9 w miejsce dziesiątek, wartość jest o 128 mniejsze, i tak na każdej pozycji, tu na 8
            textbox.Text = (textbox.Text - 128)
        End If

        If Int32.Parse(textbox.Text) < 0 Or Int32.Parse(textbox.Text) > 100 Then
            textbox.BackColor = Color.White
        ElseIf Int32.Parse(textbox.Text) >= 75 And Int32.Parse(textbox.Text) < 80 Then
            textbox.BackColor = Color.GreenYellow
        ElseIf Int32.Parse(textbox.Text) >= 80 And Int32.Parse(textbox.Text) < 90 Then
            textbox.BackColor = Color.Yellow
        ElseIf Int32.Parse(textbox.Text) >= 90 And Int32.Parse(textbox.Text) < 95 Then
            textbox.BackColor = Color.Orange
        ElseIf Int32.Parse(textbox.Text) >= 95 And Int32.Parse(textbox.Text) < 100 Then
            textbox.BackColor = Color.Red
        ElseIf Int32.Parse(textbox.Text) > 99 Then
            max = 99
            textbox.Text = max.ToString
        End If

        Exit Sub

    End Sub

    ''' <summary>
    ''' Same rules and bands as the heading box, except that any value above 99 is replaced by 8
    ''' instead of having 128 subtracted.
    ''' </summary>
    Private Sub textBoxTeamWork_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxTeamWork.TextChanged
        If Not (TypeOf sender Is System.Windows.Forms.TextBox) Then
            Return
        End If

        Dim textbox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim max As Integer

        textbox.BackColor = Color.White

        Try
            Int32.Parse(textbox.Text)
        Catch
            textbox.Text = ""
            textbox.BackColor = Color.White
            Exit Sub
        End Try

        If textbox.Text = "" Then 'pusta komórka wyszarzana jest na biało
            Exit Sub
        End If

        If Int32.Parse(textbox.Text) < 1 Then 'nic nie może być mniejsze niż 1
            textbox.Text = "1"
        End If

        If Int32.Parse(textbox.Text) > 99 Then 'kiedy nastąpi zmiana na 9 w miejsce dziesiątek, wartość jest o 128 mniejsze, i tak na każdej pozycji, tu na 8
            ' Typing 150 here gives 8, where the other ability boxes would give 22.
            textbox.Text = "8"
        End If

        If Int32.Parse(textbox.Text) < 0 Or Int32.Parse(textbox.Text) > 100 Then
            textbox.BackColor = Color.White
        ElseIf Int32.Parse(textbox.Text) >= 75 And Int32.Parse(textbox.Text) < 80 Then
            textbox.BackColor = Color.GreenYellow
        ElseIf Int32.Parse(textbox.Text) >= 80 And Int32.Parse(textbox.Text) < 90 Then
            textbox.BackColor = Color.Yellow
        ElseIf Int32.Parse(textbox.Text) >= 90 And Int32.Parse(textbox.Text) < 95 Then
            textbox.BackColor = Color.Orange
        ElseIf Int32.Parse(textbox.Text) >= 95 And Int32.Parse(textbox.Text) < 100 Then
            textbox.BackColor = Color.Red
        ElseIf Int32.Parse(textbox.Text) > 99 Then
            max = 99
            textbox.Text = max.ToString
        End If

        Exit Sub

    End Sub
#End Region

#Region "COMBOBOXES"

    ''' <summary>
    ''' Turns the stored position code into its label. The codes step by 16 from 32 (SW) to 192
    ''' (CF), and 199 stands for GK. The match is on the exact text, so "096" or a code with spaces
    ''' sets nothing. An unknown code leaves the previous label in place.
    ''' </summary>
    Private Sub TextBoxPOSBAL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPOSregBAL.TextChanged
        If TextBoxPOSregBAL.Text = "199" Then comboBoxRegPosition.Text = "GK"
        If TextBoxPOSregBAL.Text = "192" Then comboBoxRegPosition.Text = "CF"
        If TextBoxPOSregBAL.Text = "176" Then comboBoxRegPosition.Text = "SS"
        If TextBoxPOSregBAL.Text = "160" Then comboBoxRegPosition.Text = "WF"
        If TextBoxPOSregBAL.Text = "144" Then comboBoxRegPosition.Text = "AMF"
        If TextBoxPOSregBAL.Text = "128" Then comboBoxRegPosition.Text = "SMF"
        If TextBoxPOSregBAL.Text = "112" Then comboBoxRegPosition.Text = "CMF"
        If TextBoxPOSregBAL.Text = "96" Then comboBoxRegPosition.Text = "WB"
        If TextBoxPOSregBAL.Text = "80" Then comboBoxRegPosition.Text = "DMF"
        If TextBoxPOSregBAL.Text = "64" Then comboBoxRegPosition.Text = "SB"
        If TextBoxPOSregBAL.Text = "48" Then comboBoxRegPosition.Text = "CB"
        If TextBoxPOSregBAL.Text = "32" Then comboBoxRegPosition.Text = "SW"
    End Sub

    Private Sub checkBoxPosCF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        comboBoxRegPosition.Text = "CF"
    End Sub

#End Region

#Region "MENU"

    ''' <summary>
    ''' Application.Exit closes every open form of the application, not only this one.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Application.Exit()
    End Sub

#End Region


    ''' <summary>
    ''' Every editing section and the save item are locked at start, so nothing can be edited or
    ''' saved before data is loaded.
    ''' </summary>
    Private Sub BaL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This removes the third tab by index. The tab control needs at least three pages, or this
        ' line throws.
        TabControlBAL.Controls.Remove(TabControlBAL.TabPages(2)) 'schowanie primary position, navigator

        GroupBoxGeneralSettings.Enabled = False
        GroupBoxBALSettings.Enabled = False
        groupBoxposition.Enabled = False
        GroupBoxAbilities.Enabled = False
        groupBoxBasicSettings.Enabled = False

        SaveToolStripMenuItem.Enabled = False
        ' The label is filled from the position code box by the handler above, not picked by the
        ' user.
        comboBoxRegPosition.Enabled = False
    End Sub

End Class
