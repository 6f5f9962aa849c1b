' Keeps the BaL form's input controls in step with each other and handles its menu. Ability boxes
' are held to whole numbers from 1 to 99 and colored by band. Numeric text boxes drive combo box
' selections, and two packed values are split by bit masks into further text boxes, whose own
' TextChanged handlers then choose the combo box items. Position checkboxes write the registered
' position label. Because every assignment to a Text property raises that control's TextChanged at
' once, a single edit can run a chain of these handlers before the first one returns. At load, one
' tab page is removed and the editing controls and Save item start disabled.
Partial Public Class BaL
    Inherits System.Windows.Forms.Form

#Region "Ability Textboxes"


    ''' <summary>
    ''' Holds an ability box to a whole number from 1 to 99 and colors it by band: 1–74 white, 75–79
    ''' green-yellow, 80–89 yellow, 90–94 orange, 95–99 red. Each clamping assignment to Text raises
    ''' TextChanged again, so this handler runs again on the new value before the outer call carries
    ''' on with that same text. The five handlers after this one repeat the logic unchanged, and
    ''' textBoxTeamWork differs only in what replaces a value over 99.
    ''' </summary>
    Private Sub textBoxHeading_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxHeading.TextChanged
        If Not (TypeOf sender Is System.Windows.Forms.TextBox) Then
            Return
        End If

        Dim textbox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)

        ' Resetting first means a box that leaves a band, for example going from 96 to 9, loses
        ' its old color.
        textbox.BackColor = Color.White

        ' Int32.Parse accepts an optional sign and surrounding whitespace, so " 42" and "-3" get
        ' through. Letters, an empty box, or a number beyond Int32 such as 99999999999 throw, and
        ' the box is cleared. Clearing a box that is already empty doesn't raise TextChanged, so
        ' this path can't repeat itself.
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

        ' Example: "-5" or "0" becomes "1", and the nested call leaves the box white because 1 is
        ' in no colored band.
        If Int32.Parse(textbox.Text) < 1 Then 'nic nie może być mniejsze niż 1
            textbox.Text = "1"
        End If

        ' Values above 99 become 99.
        If Int32.Parse(textbox.Text) > 99 Then
            ' Example: "150" becomes "99". The nested call colors the box red, and the rest of
            ' this call reaches the same red branch with 99.
            textbox.Text = "99"
        End If

        ' Example: 85 falls in the 80–89 branch and turns yellow, while 74 matches no branch and
        ' keeps the white set at the start.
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
            textbox.Text = "99"
        End If
    End Sub

    ''' <summary>
    ''' Same clamping and banding as textBoxHeading_TextChanged, applied to the jump box.
    ''' </summary>
    Private Sub textBoxJump_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxJump.TextChanged
        If Not (TypeOf sender Is System.Windows.Forms.TextBox) Then
            Return
        End If

        Dim textbox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)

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

        If Int32.Parse(textbox.Text) > 99 Then
            textbox.Text = "99"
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
            textbox.Text = "99"
        End If
    End Sub

    ''' <summary>
    ''' Same clamping and banding as textBoxHeading_TextChanged, applied to the technique box.
    ''' </summary>
    Private Sub textBoxTechnique_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxTechnique.TextChanged
        If Not (TypeOf sender Is System.Windows.Forms.TextBox) Then
            Return
        End If

        Dim textbox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)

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

        If Int32.Parse(textbox.Text) > 99 Then
            textbox.Text = "99"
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
            textbox.Text = "99"
        End If
    End Sub

    ''' <summary>
    ''' Same clamping and banding as textBoxHeading_TextChanged, applied to the aggression box.
    ''' </summary>
    Private Sub textBoxAgression_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxAgression.TextChanged
        If Not (TypeOf sender Is System.Windows.Forms.TextBox) Then
            Return
        End If

        Dim textbox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)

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

        If Int32.Parse(textbox.Text) > 99 Then
            textbox.Text = "99"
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
            textbox.Text = "99"
        End If
    End Sub

    ''' <summary>
    ''' Same clamping and banding as textBoxHeading_TextChanged, applied to the mentality box.
    ''' </summary>
    Private Sub textBoxMentality_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxMentality.TextChanged
        If Not (TypeOf sender Is System.Windows.Forms.TextBox) Then
            Return
        End If

        Dim textbox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)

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

        If Int32.Parse(textbox.Text) > 99 Then
            textbox.Text = "99"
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
            textbox.Text = "99"
        End If
    End Sub

    ''' <summary>
    ''' Same clamping and banding as textBoxHeading_TextChanged, applied to the goalkeeper skill
    ''' box.
    ''' </summary>
    Private Sub textBoxGKSkill_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxGKSkill.TextChanged
        If Not (TypeOf sender Is System.Windows.Forms.TextBox) Then
            Return
        End If

        Dim textbox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)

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

        If Int32.Parse(textbox.Text) > 99 Then
            textbox.Text = "99"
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
            textbox.Text = "99"
        End If
    End Sub

    ''' <summary>
    ''' Same rules and bands as the heading box, except that any value above 99 is replaced by 8
    ''' instead of 99.
    ''' </summary>
    Private Sub textBoxTeamWork_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBoxTeamWork.TextChanged
        If Not (TypeOf sender Is System.Windows.Forms.TextBox) Then
            Return
        End If

        Dim textbox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)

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
            ' Typing 150 here gives 8, where the other ability boxes would give 99.
            textbox.Text = "8"
        End If

        ' After the substitution the value is 8, which lies below every band, so both the nested
        ' call and this one leave the box white.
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
            textbox.Text = "99"
        End If
    End Sub
#End Region

#Region "COMBOBOXES"

    ''' <summary>
    ''' Maps the stored position number to its label. The codes rise in steps of 16, from 32 for SW
    ''' to 192 for CF, and 199 gives GK. The comparison is on exact text, so "112" gives CMF, while
    ''' "0112", " 112" or any unlisted number leaves the combo box text unchanged.
    ''' </summary>
    Private Sub TextBoxPOSregBAL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPOSregBAL.TextChanged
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

    ''' <summary>
    ''' The stored match value selects ComboBoxMatch: the value is the index, as the Save menu
    ''' writes it. A value with no item leaves the combo box as it was.
    ''' </summary>
    Private Sub TextBoxMatch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxMatch.TextChanged
        ' Each line compares the exact text, so at most one of them fires. Text such as "00", " 1"
        ' or "6" selects nothing.
        If TextBoxMatch.Text = "0" Then ComboBoxMatch.SelectedIndex = 0
        If TextBoxMatch.Text = "1" Then ComboBoxMatch.SelectedIndex = 1
        If TextBoxMatch.Text = "2" Then ComboBoxMatch.SelectedIndex = 2
        If TextBoxMatch.Text = "3" Then ComboBoxMatch.SelectedIndex = 3
        If TextBoxMatch.Text = "4" Then ComboBoxMatch.SelectedIndex = 4
        If TextBoxMatch.Text = "5" Then ComboBoxMatch.SelectedIndex = 5
    End Sub

    ''' <summary>
    ''' Same for the time: the value is the index of ComboBoxTime.
    ''' </summary>
    Private Sub TextBoxTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxTime.TextChanged
        ' As with the match box, only the exact strings "0" to "5" change the selection.
        If TextBoxTime.Text = "0" Then ComboBoxTime.SelectedIndex = 0
        If TextBoxTime.Text = "1" Then ComboBoxTime.SelectedIndex = 1
        If TextBoxTime.Text = "2" Then ComboBoxTime.SelectedIndex = 2
        If TextBoxTime.Text = "3" Then ComboBoxTime.SelectedIndex = 3
        If TextBoxTime.Text = "4" Then ComboBoxTime.SelectedIndex = 4
        If TextBoxTime.Text = "5" Then ComboBoxTime.SelectedIndex = 5
    End Sub

    ''' <summary>
    ''' Inverted, as the Save menu stores it: 1 selects index 0 and 0 selects index 1.
    ''' </summary>
    Private Sub TextBoxClassic_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClassic.TextChanged
        If TextBoxClassic.Text = "1" Then ComboBoxClassic.SelectedIndex = 0
        If TextBoxClassic.Text = "0" Then ComboBoxClassic.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' The value is the index of ComboBoxGeld.
    ''' </summary>
    Private Sub TextBoxGeld_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGeld.TextChanged
        ' Only "0" to "3" are recognised. Any other text leaves ComboBoxGeld on its current item.
        If TextBoxGeld.Text = "0" Then ComboBoxGeld.SelectedIndex = 0
        If TextBoxGeld.Text = "1" Then ComboBoxGeld.SelectedIndex = 1
        If TextBoxGeld.Text = "2" Then ComboBoxGeld.SelectedIndex = 2
        If TextBoxGeld.Text = "3" Then ComboBoxGeld.SelectedIndex = 3
    End Sub

    ''' <summary>
    ''' Inverted: 1 selects index 0 and 0 selects index 1.
    ''' </summary>
    Private Sub TextBoxZurücksetzen_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxZurücksetzen.TextChanged
        If TextBoxZurücksetzen.Text = "1" Then ComboBoxZurücksetzen.SelectedIndex = 0
        If TextBoxZurücksetzen.Text = "0" Then ComboBoxZurücksetzen.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' The stored value is 2 minus the index: 2, 1 and 0 select index 0, 1 and 2.
    ''' </summary>
    Private Sub TextBoxMarket_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxMarket.TextChanged
        If TextBoxMarket.Text = "2" Then ComboBoxMarket.SelectedIndex = 0
        If TextBoxMarket.Text = "1" Then ComboBoxMarket.SelectedIndex = 1
        If TextBoxMarket.Text = "0" Then ComboBoxMarket.SelectedIndex = 2
    End Sub

    ''' <summary>
    ''' Selects the nationality item of the stored code. The items are the codes, each at the
    ''' index of its own value.
    ''' </summary>
    Private Sub TextBoxNationalityBAL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNationalityBAL.TextChanged
        ' FindStringExact ignores case and returns -1 when no item matches. The guard keeps that
        ' -1 from being assigned, because SelectedIndex -1 would clear the current selection.
        Dim code As Integer = comboBoxNationality.FindStringExact(TextBoxNationalityBAL.Text)
        If code >= 0 Then comboBoxNationality.SelectedIndex = code
    End Sub

    ''' <summary>
    ''' Splits the stored byte at 12444 into injury tolerance (bits 6 and 7: 128, 64 or 0) and weak
    ''' foot frequency (bits 3 to 5: 0 to 56), the two values that the Save menu adds up.
    ''' </summary>
    Private Sub TextBoxInjuryAbgabe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxInjuryAbgabe.TextChanged
        ' Val reads the leading number in the text and gives 0 when there is none, so an empty box
        ' splits into 0 and 0. CInt throws OverflowException for a value too large for Integer.
        ' Example: 136 (128 + 8) gives 128 here, which selects tolerance A, and 8 for the foot
        ' frequency, which selects index 1. Each assignment to Text raises that box's TextChanged,
        ' and those handlers choose the combo box items.
        TextBoxInjuryBAL.Text = CInt(Val(TextBoxInjuryAbgabe.Text)) And &HC0
        TextBoxFootFreq.Text = CInt(Val(TextBoxInjuryAbgabe.Text)) And &H38
    End Sub

    ''' <summary>
    ''' 128 selects injury tolerance A, 64 selects B and 0 selects C.
    ''' </summary>
    Private Sub TextBoxInjuryBAL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxInjuryBAL.TextChanged
        ' A value with both mask bits set, 192, matches none of these three lines and leaves the
        ' tolerance combo box as it was.
        If TextBoxInjuryBAL.Text = "128" Then comboBoxInjuryTolerancy.SelectedIndex = 0
        If TextBoxInjuryBAL.Text = "64" Then comboBoxInjuryTolerancy.SelectedIndex = 1
        If TextBoxInjuryBAL.Text = "0" Then comboBoxInjuryTolerancy.SelectedIndex = 2
    End Sub

    ''' <summary>
    ''' The weak foot frequency is stored as the index times 8.
    ''' </summary>
    Private Sub TextBoxFootFreq_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFootFreq.TextChanged
        ' The &H38 mask in TextBoxInjuryAbgabe_TextChanged yields only multiples of 8 from 0 to
        ' 56, so any value coming from that split matches exactly one of these eight lines.
        If TextBoxFootFreq.Text = "0" Then comboBoxWeakFootFreq.SelectedIndex = 0
        If TextBoxFootFreq.Text = "8" Then comboBoxWeakFootFreq.SelectedIndex = 1
        If TextBoxFootFreq.Text = "16" Then comboBoxWeakFootFreq.SelectedIndex = 2
        If TextBoxFootFreq.Text = "24" Then comboBoxWeakFootFreq.SelectedIndex = 3
        If TextBoxFootFreq.Text = "32" Then comboBoxWeakFootFreq.SelectedIndex = 4
        If TextBoxFootFreq.Text = "40" Then comboBoxWeakFootFreq.SelectedIndex = 5
        If TextBoxFootFreq.Text = "48" Then comboBoxWeakFootFreq.SelectedIndex = 6
        If TextBoxFootFreq.Text = "56" Then comboBoxWeakFootFreq.SelectedIndex = 7
    End Sub

    ''' <summary>
    ''' Splits the stored byte at 12445 into condition (bits 0 to 2), which selects its index of
    ''' comboBoxCondition here, and weak foot accuracy (bits 3 to 5).
    ''' </summary>
    Private Sub TextBoxConditionAbgabe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxConditionAbgabe.TextChanged
        ' Masking with 7 keeps the low three bits, giving 0 to 7. Example: 45 gives condition 5
        ' and foot accuracy 40, and 40 selects index 5 in TextBoxFootAcc_TextChanged.
        TextBoxCondition.Text = CInt(Val(TextBoxConditionAbgabe.Text)) And 7
        ' This reads back the text written on the line above, so it must come after that
        ' assignment. comboBoxCondition needs an item at every index from 0 to 7 that can arrive
        ' here, because setting SelectedIndex beyond its items throws ArgumentOutOfRangeException.
        comboBoxCondition.SelectedIndex = CInt(TextBoxCondition.Text)
        TextBoxFootAcc.Text = CInt(Val(TextBoxConditionAbgabe.Text)) And &H38
    End Sub

    ''' <summary>
    ''' The weak foot accuracy is stored as the index times 8.
    ''' </summary>
    Private Sub TextBoxFootAcc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFootAcc.TextChanged
        ' Values from the &H38 mask in TextBoxConditionAbgabe_TextChanged always match one of
        ' these lines. Typed text such as "9" matches none and leaves the selection unchanged.
        If TextBoxFootAcc.Text = "0" Then comboBoxWeakFootAcc.SelectedIndex = 0
        If TextBoxFootAcc.Text = "8" Then comboBoxWeakFootAcc.SelectedIndex = 1
        If TextBoxFootAcc.Text = "16" Then comboBoxWeakFootAcc.SelectedIndex = 2
        If TextBoxFootAcc.Text = "24" Then comboBoxWeakFootAcc.SelectedIndex = 3
        If TextBoxFootAcc.Text = "32" Then comboBoxWeakFootAcc.SelectedIndex = 4
        If TextBoxFootAcc.Text = "40" Then comboBoxWeakFootAcc.SelectedIndex = 5
        If TextBoxFootAcc.Text = "48" Then comboBoxWeakFootAcc.SelectedIndex = 6
        If TextBoxFootAcc.Text = "56" Then comboBoxWeakFootAcc.SelectedIndex = 7
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on clearing as well as checking, so clearing a box also writes its
    ''' position. Across these twelve handlers, whichever checkbox was changed last sets the combo
    ''' box text.
    ''' </summary>
    Private Sub checkBoxPosCF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxPosCF.CheckedChanged
        comboBoxRegPosition.Text = "CF"
    End Sub

    Private Sub checkBoxPosGK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxPosGK.CheckedChanged
        comboBoxRegPosition.Text = "GK"
    End Sub

    Private Sub checkBoxPosSW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxPosSW.CheckedChanged
        comboBoxRegPosition.Text = "SW"
    End Sub

    Private Sub checkBoxPosCB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxPosCB.CheckedChanged
        comboBoxRegPosition.Text = "CB"
    End Sub

    Private Sub checkBoxPosSB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxPosSB.CheckedChanged
        comboBoxRegPosition.Text = "SB"
    End Sub

    Private Sub checkBoxPosWB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxPosWB.CheckedChanged
        comboBoxRegPosition.Text = "WB"
    End Sub

    Private Sub checkBoxPosDM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxPosDM.CheckedChanged
        comboBoxRegPosition.Text = "DMF"
    End Sub

    Private Sub checkBoxPosCM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxPosCM.CheckedChanged
        comboBoxRegPosition.Text = "CMF"
    End Sub

    Private Sub checkBoxPosSM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxPosSM.CheckedChanged
        comboBoxRegPosition.Text = "SMF"
    End Sub

    Private Sub checkBoxPosAM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxPosAM.CheckedChanged
        comboBoxRegPosition.Text = "AMF"
    End Sub

    Private Sub checkBoxPosWF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxPosWF.CheckedChanged
        comboBoxRegPosition.Text = "WF"
    End Sub

    Private Sub checkBoxPosSS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBoxPosSS.CheckedChanged
        comboBoxRegPosition.Text = "SS"
    End Sub

#End Region

#Region "MENU"

    ''' <summary>
    ''' Application.Exit asks every open form to close and ends the message loops, rather than
    ''' closing only this form.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Shows README.md, which the build copies next to the program.
    ''' </summary>
    Private Sub ReadmeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadmeToolStripMenuItem.Click
        ' The path is built from the program's own folder, not the working directory, so the file
        ' is found however the program is started. If the file is absent, ReadAllText throws
        ' FileNotFoundException out of this handler.
        MessageBox.Show(My.Computer.FileSystem.ReadAllText(IO.Path.Combine(My.Application.Info.DirectoryPath, "README.md")), "Readme")
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Both strings come from the assembly's product attributes set in the project.
        MessageBox.Show(Application.ProductName & " " & Application.ProductVersion, "About")
    End Sub

    ''' <summary>
    ''' The site items hand their address to the desktop's browser.
    ''' </summary>
    Private Sub PesonlinedeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PesonlinedeToolStripMenuItem.Click
        Process.Start("http://www.pesonline.de")
    End Sub

    Private Sub ModdingwaycomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModdingwaycomToolStripMenuItem.Click
        Process.Start("http://www.moddingway.com")
    End Sub

    Private Sub PescornernetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PescornernetToolStripMenuItem.Click
        Process.Start("http://www.pescorner.net")
    End Sub

#End Region


    Private Sub BaL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' TabPages(2) is the third page, so the tab control needs at least three pages at load.
        ' Removing the page only detaches it: its controls stay alive, and any later pages move
        ' down one index.
        TabControlBAL.Controls.Remove(TabControlBAL.TabPages(2)) 'schowanie primary position, navigator

        ' Disabling a GroupBox also disables every control inside it, so none of these fields can
        ' be edited when the form opens.
        GroupBoxGeneralSettings.Enabled = False
        GroupBoxBALSettings.Enabled = False
        groupBoxposition.Enabled = False
        GroupBoxAbilities.Enabled = False
        groupBoxBasicSettings.Enabled = False

        ' Saving starts switched off, together with the editing groups.
        SaveToolStripMenuItem.Enabled = False
        ' Disabling the combo box stops the user from choosing a position in it directly. The
        ' handlers above still write its Text from the position number and the checkboxes.
        comboBoxRegPosition.Enabled = False
    End Sub

End Class
