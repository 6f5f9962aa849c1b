' Loads one player's record and a handful of game settings from a binary save file into the form's
' text boxes, then writes them back at the same fixed byte offsets. Opening reads each field with
' a BinaryReader and unlocks the editing groups and the Save item. Each ability byte is split, and
' its raw value goes through the position boxes' TextChanged handlers, which replace anything
' above 99 with 8 and tick the matching checkbox. Saving copies the whole file into memory and
' overwrites the fields there. It then computes a checksum over everything from byte 384 on and
' stores it low byte first at byte 392 before the copy replaces the file. Save takes its path from
' textBoxPfadML, which Open fills in.
Option Explicit On
Imports System.IO
Imports System
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Text.Encoding
Imports System.Windows.Forms
Imports System.Runtime.InteropServices
Imports PesComplete
Partial Public Class BaL
    Inherits System.Windows.Forms.Form
#Region "Funktionsverzeichnis"


#Region "Verzeichnis Default Methoden"

    

#End Region

#Region " Verzeichnis Open_Menu"
    ''' <summary>
    ''' Reads back every field that the Save menu writes, at the same offsets, into the box that the
    ''' Save menu takes it from or into the raw box that feeds that box. Then the editing groups and
    ''' the save item are unlocked.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' The dialog has no filter, so any file can be chosen; cancelling leaves the current path
        ' and every box untouched.
        Dim ofd As New OpenFileDialog
        If ofd.ShowDialog() <> DialogResult.OK Then Exit Sub
        textBoxPfadML.Text = ofd.FileName
        ' File.Open with only a mode opens the file read-write and unshared, so it stays locked
        ' until br.Close below; a file too short for the offsets read here makes ReadByte throw
        ' before the groups are enabled.
        Dim br As New BinaryReader(File.Open(textBoxPfadML.Text, FileMode.Open))

        'Player Name: up to the first 0, at most 32 bytes
        br.BaseStream.Position = 277
        ' ReadBytes returns fewer than 32 bytes when the file ends early, and the length check
        ' below works on whatever came back.
        Dim playerName() As Byte = br.ReadBytes(32)
        ' A zero at index 3 gives nameLength 3 and a three-byte name; no zero in the whole array
        ' gives -1, which the next line turns into the full length.
        Dim nameLength As Integer = Array.IndexOf(playerName, CByte(0))
        If nameLength < 0 Then nameLength = playerName.Length
        ' BinaryWriter, which Save uses, encodes characters as UTF-8 by default, so both sides
        ' agree; a character outside ASCII takes several of the 32 bytes.
        textBoxPlayerName.Text = UTF8.GetString(playerName, 0, nameLength)

        ' Bytes 12418 to 12429. A ticked position's byte carries 128: the ability box gets the byte
        ' without it, and the position box gets the whole byte and ticks the position.
        Dim abilities() As TextBox = {textBoxAttack, textBoxDefence, textBoxBalance, textBoxStamina, textBoxSpeed, textBoxAcc, textBoxResponse, textBoxAgility, textBoxDribleAcc, textBoxDribleSpd, textBoxShortPassAcc, textBoxShortPassSpd}
        ' The two arrays are parallel: index N in both stands for byte 12418 + N, the same order
        ' as the twelve pairs of If blocks in Save.
        Dim positions() As TextBox = {TextBoxPOSGK, TextBoxPOSSW, TextBoxPOSCB, TextBoxPOSSB, TextBoxPOSWB, TextBoxPOSDMF, TextBoxPOSCMF, TextBoxPOSSMF, TextBoxPOSAMF, TextBoxPOSWF, TextBoxPOSSS, TextBoxPOSCF}
        br.BaseStream.Position = 12418
        For z21 = 0 To 11
            Dim skill As Byte = br.ReadByte()
            ' Byte 198 gives 198 And 127 = 70 for the ability box.
            abilities(z21).Text = skill And &H7F
            ' Setting Text runs the box's TextChanged handler. For 198 it replaces the value with
            ' "8" and ticks the checkbox; 70 stays "70" and leaves the checkbox as it was. A byte
            ' of 0 becomes "1".
            positions(z21).Text = skill
        Next

        ' Bytes 12430 to 12438; byte 12439 is not one of them.
        br.BaseStream.Position = 12430
        ' Each ReadByte advances the position by one, so the array order is the byte order and
        ' must match the nine Add calls in Save.
        For Each box As TextBox In {textBoxLongPassAcc, textBoxLongPassSpd, textBoxShotAcc, textBoxShotPwr, textBoxShotTech, textBoxFKAcc, textBoxSwerveCurving, textBoxHeading, textBoxJump}
            box.Text = br.ReadByte()
        Next

        ' Bytes 12440 to 12443, in the order Save writes its four items.
        br.BaseStream.Position = 12440
        For Each box As TextBox In {textBoxTechnique, textBoxAgression, textBoxMentality, textBoxGKSkill}
            box.Text = br.ReadByte()
        Next

        ' The settings bytes. Each raw box selects its combo box.
        br.BaseStream.Position = 6212
        ' The settings bytes lie apart, so each read sets Position first. The raw byte goes in
        ' untranslated, while Save writes mapped values: for Classic, Zurücksetzen and Market the
        ' combo index and the stored byte differ.
        TextBoxMatch.Text = br.ReadByte()
        br.BaseStream.Position = 6208
        TextBoxTime.Text = br.ReadByte()
        br.BaseStream.Position = 6308
        TextBoxClassic.Text = br.ReadByte()
        br.BaseStream.Position = 6296
        TextBoxGeld.Text = br.ReadByte()
        br.BaseStream.Position = 6232
        TextBoxZurücksetzen.Text = br.ReadByte()
        br.BaseStream.Position = 6304
        TextBoxMarket.Text = br.ReadByte()

        br.BaseStream.Position = 12384
        ' ReadInt16 takes bytes 12384 and 12385 low byte first: 2C 01 gives 300, and a stored
        ' value above 32767 shows as negative.
        TextBoxNationalityBAL.Text = br.ReadInt16()

        ' The packed bytes: injury with weak foot frequency, condition with weak foot accuracy.
        br.BaseStream.Position = 12444
        ' Save never reads this box back; it rebuilds byte 12444 from comboBoxInjuryTolerancy and
        ' comboBoxWeakFootFreq instead.
        TextBoxInjuryAbgabe.Text = br.ReadByte()
        br.BaseStream.Position = 12445
        ' Save rebuilds byte 12445 from comboBoxCondition and comboBoxWeakFootAcc, not from this
        ' box.
        TextBoxConditionAbgabe.Text = br.ReadByte()
        ' Closing releases the lock that File.Open took, so Save can later read and rewrite the
        ' same path.
        br.Close()

        ' These lines run only when every read above succeeded, because an exception skips them.
        GroupBoxGeneralSettings.Enabled = True
        GroupBoxBALSettings.Enabled = True
        groupBoxposition.Enabled = True
        GroupBoxAbilities.Enabled = True
        groupBoxBasicSettings.Enabled = True
        SaveToolStripMenuItem.Enabled = True
    End Sub

#End Region

#Region " Verzeichnis Save_Menu"
    ''' <summary>
    ''' Writes every field into a copy of the file first, then recomputes the checksum over it.
    ''' The checksum must come last because it covers the fields written above.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        'Player Data: the fields are written into a copy of the file in memory, which replaces the
        ' file only once it has its checksum. A value that fails leaves the file as it was.
        Dim copy As New MemoryStream()
        ' Writing the byte array copies the file verbatim with no length prefix and leaves
        ' Position at the end, which is why every later write sets Position first.
        Dim bw As New BinaryWriter(copy)
        ' The path is the one Open stored; if it is empty or missing, ReadAllBytes throws before
        ' anything is written.
        bw.Write(My.Computer.FileSystem.ReadAllBytes(textBoxPfadML.Text))

        'Player Names

        For z1 = 0 To 0
            ' Sixteen zero Shorts clear 32 bytes, 277 to 308, the span Open reads the name from;
            ' the outer loop runs once, so the offset is just 277.
            bw.BaseStream.Position = 277 + z1
            For i As Integer = 0 To 15
                bw.Write(CShort(0))
            Next
        Next

        For z2 = 0 To 0
            bw.BaseStream.Position = 277 + z2
            For i As Integer = 0 To textBoxPlayerName.Text.Length - 1
                ' Write(Char) encodes each character with the writer's UTF-8 encoding, one byte
                ' for ASCII. Nothing but the zeros already written ends the name, and a name over
                ' 32 bytes runs past the cleared span.
                bw.Write(textBoxPlayerName.Text.Chars(i))
            Next
        Next

        For z3 = 0 To 0
            ' The same 32-byte clear and write repeats at 1804000, 1804046, 1847048 and 1847094.
            ' If the copy is shorter than an offset, MemoryStream grows and fills the gap with
            ' zeros.
            bw.BaseStream.Position = 1804000 + z3
            For i As Integer = 0 To 15
                bw.Write(CShort(0))
            Next
        Next

        For z4 = 0 To 0
            bw.BaseStream.Position = 1804000 + z4
            For i As Integer = 0 To textBoxPlayerName.Text.Length - 1
                bw.Write(textBoxPlayerName.Text.Chars(i))
            Next
        Next

        For z3 = 0 To 0
            bw.BaseStream.Position = 1804046 + z3
            For i As Integer = 0 To 15
                bw.Write(CShort(0))
            Next
        Next

        For z4 = 0 To 0
            bw.BaseStream.Position = 1804046 + z4
            For i As Integer = 0 To textBoxPlayerName.Text.Length - 1
                bw.Write(textBoxPlayerName.Text.Chars(i))
            Next
        Next

        For z5 = 0 To 0
            ' This pair lies 43048 bytes after the one at 1804000 and 1804046 (1847048 - 1804000),
            ' with the same 46-byte gap between its two copies.
            bw.BaseStream.Position = 1847048 + z5
            For i As Integer = 0 To 15
                bw.Write(CShort(0))
            Next
        Next

        For z6 = 0 To 0
            bw.BaseStream.Position = 1847048 + z6
            For i As Integer = 0 To textBoxPlayerName.Text.Length - 1
                bw.Write(textBoxPlayerName.Text.Chars(i))
            Next
        Next

        For z5 = 0 To 0
            bw.BaseStream.Position = 1847094 + z5
            For i As Integer = 0 To 15
                bw.Write(CShort(0))
            Next
        Next

        For z6 = 0 To 0
            bw.BaseStream.Position = 1847094 + z6
            For i As Integer = 0 To textBoxPlayerName.Text.Length - 1
                bw.Write(textBoxPlayerName.Text.Chars(i))
            Next
        Next

        For z7 = 0 To 0
            bw.BaseStream.Position = 1804091 + z7
            ' Only 11 Shorts, 22 bytes from 1804091 to 1804112, are cleared at this spot.
            For i As Integer = 0 To 10
                bw.Write(CShort(0))
            Next
        Next

        For z7 = 0 To 0
            bw.BaseStream.Position = 1804091 + z7
            ' Write(String) puts a length prefix before the UTF-8 bytes: a five-letter ASCII name
            ' becomes byte 5 and then five bytes, 6 in all. The prefix grows to two bytes only
            ' from 128 bytes of text on.
            bw.Write(textBoxPlayerName.Text.ToUpper)
        Next

        For z8 = 0 To 0
            bw.BaseStream.Position = 1847139 + z8
            For i As Integer = 0 To 10
                bw.Write(CShort(0))
            Next
        Next

        For z8 = 0 To 0
            ' The upper-case copy is repeated 43048 bytes further on, the same distance as between
            ' the two groups of full-name copies.
            bw.BaseStream.Position = 1847139 + z8
            bw.Write(textBoxPlayerName.Text.ToUpper)
        Next

        ' Each pair of checks adds exactly one item, and item N is written to byte 12418 + N, so
        ' the order of these blocks is the byte order. A ticked position adds its bonus to the
        ' skill value. Items left by a save that failed are cleared first.
        ListBoxPlayerPositionen.Items.Clear()
        ' With a bonus of 128 in TextBoxPOSGK1 and attack 70, the item is 198, the value Open
        ' splits back into 70 and a tick.
        If checkBoxPosGK.Checked = True Then
            ' CInt throws on empty or non-numeric text; that ends the handler before the file is
            ' touched.
            ListBoxPlayerPositionen.Items.Add(CInt(TextBoxPOSGK1.Text) + CInt(textBoxAttack.Text))
        End If
        ' Both tests read the same checkbox, so exactly one of each pair runs and the item count
        ' stays one per position.
        If checkBoxPosGK.Checked = False Then
            ListBoxPlayerPositionen.Items.Add(textBoxAttack.Text)
        End If
        If checkBoxPosSW.Checked = True Then
            ListBoxPlayerPositionen.Items.Add(CInt(TextBoxPOSSW1.Text) + CInt(textBoxDefence.Text))
        End If
        If checkBoxPosSW.Checked = False Then
            ListBoxPlayerPositionen.Items.Add(textBoxDefence.Text)
        End If
        If checkBoxPosCB.Checked = True Then
            ListBoxPlayerPositionen.Items.Add(CInt(TextBoxPOSCB1.Text) + CInt(textBoxBalance.Text))
        End If
        If checkBoxPosCB.Checked = False Then
            ListBoxPlayerPositionen.Items.Add(textBoxBalance.Text)
        End If
        If checkBoxPosSB.Checked = True Then
            ListBoxPlayerPositionen.Items.Add(CInt(TextBoxPOSSB1.Text) + CInt(textBoxStamina.Text))
        End If
        If checkBoxPosSB.Checked = False Then
            ListBoxPlayerPositionen.Items.Add(textBoxStamina.Text)
        End If
        If checkBoxPosWB.Checked = True Then
            ListBoxPlayerPositionen.Items.Add(CInt(TextBoxPOSWB1.Text) + CInt(textBoxSpeed.Text))
        End If
        If checkBoxPosWB.Checked = False Then
            ListBoxPlayerPositionen.Items.Add(textBoxSpeed.Text)
        End If
        If checkBoxPosDM.Checked = True Then
            ListBoxPlayerPositionen.Items.Add(CInt(TextBoxPOSDMF1.Text) + CInt(textBoxAcc.Text))
        End If
        If checkBoxPosDM.Checked = False Then
            ListBoxPlayerPositionen.Items.Add(textBoxAcc.Text)
        End If
        If checkBoxPosCM.Checked = True Then
            ListBoxPlayerPositionen.Items.Add(CInt(TextBoxPOSCMF1.Text) + CInt(textBoxResponse.Text))
        End If
        If checkBoxPosCM.Checked = False Then
            ListBoxPlayerPositionen.Items.Add(textBoxResponse.Text)
        End If
        If checkBoxPosSM.Checked = True Then
            ListBoxPlayerPositionen.Items.Add(CInt(TextBoxPOSSMF1.Text) + CInt(textBoxAgility.Text))
        End If
        If checkBoxPosSM.Checked = False Then
            ListBoxPlayerPositionen.Items.Add(textBoxAgility.Text)
        End If
        If checkBoxPosAM.Checked = True Then
            ListBoxPlayerPositionen.Items.Add(CInt(TextBoxPOSAMF1.Text) + CInt(textBoxDribleAcc.Text))
        End If
        If checkBoxPosAM.Checked = False Then
            ListBoxPlayerPositionen.Items.Add(textBoxDribleAcc.Text)
        End If
        If checkBoxPosWF.Checked = True Then
            ListBoxPlayerPositionen.Items.Add(CInt(TextBoxPOSWF1.Text) + CInt(textBoxDribleSpd.Text))
        End If
        If checkBoxPosWF.Checked = False Then
            ListBoxPlayerPositionen.Items.Add(textBoxDribleSpd.Text)
        End If
        If checkBoxPosSS.Checked = True Then
            ListBoxPlayerPositionen.Items.Add(CInt(TextBoxPOSSS1.Text) + CInt(textBoxShortPassAcc.Text))
        End If
        If checkBoxPosSS.Checked = False Then
            ListBoxPlayerPositionen.Items.Add(textBoxShortPassAcc.Text)
        End If
        If checkBoxPosCF.Checked = True Then
            ' The last pair becomes item 11, which lands on byte 12429.
            ListBoxPlayerPositionen.Items.Add(CInt(TextBoxPOSCF1.Text) + CInt(textBoxShortPassSpd.Text))
        End If
        If checkBoxPosCF.Checked = False Then
            ListBoxPlayerPositionen.Items.Add(textBoxShortPassSpd.Text)
        End If
        For z21 = 0 To 11
            ' Selecting an item makes ListBox.Text return its text, which is how each value is
            ' read back by index. This relies on the list starting empty.
            ListBoxPlayerPositionen.SetSelected(z21, True)
            bw.BaseStream.Position = 12418 + z21
            ' CByte rounds the item text and throws OverflowException outside 0 to 255, so a bonus
            ' of 128 plus a skill of 130 (258) stops the save here.
            bw.Write(CByte(ListBoxPlayerPositionen.Text))
        Next

        ' The list is cleared so that the nine new items start at index 0 and line up with offsets
        ' 12430 to 12438.
        ListBoxPlayerPositionen.Items.Clear()
        ListBoxPlayerPositionen.Items.Add(textBoxLongPassAcc.Text)
        ListBoxPlayerPositionen.Items.Add(textBoxLongPassSpd.Text)
        ListBoxPlayerPositionen.Items.Add(textBoxShotAcc.Text)
        ListBoxPlayerPositionen.Items.Add(textBoxShotPwr.Text)
        ListBoxPlayerPositionen.Items.Add(textBoxShotTech.Text)
        ListBoxPlayerPositionen.Items.Add(textBoxFKAcc.Text)
        ListBoxPlayerPositionen.Items.Add(textBoxSwerveCurving.Text)
        ListBoxPlayerPositionen.Items.Add(textBoxHeading.Text)
        ListBoxPlayerPositionen.Items.Add(textBoxJump.Text)
        ' The nine items go to bytes 12430 to 12438, leaving 12439 as it was in the copy.
        For z22 = 0 To 8

            ListBoxPlayerPositionen.SetSelected(z22, True)
            bw.BaseStream.Position = 12430 + z22
            bw.Write(CByte(ListBoxPlayerPositionen.Text))
        Next
        ListBoxPlayerPositionen.Items.Clear()
        ListBoxPlayerPositionen.Items.Add(textBoxTechnique.Text)
        ListBoxPlayerPositionen.Items.Add(textBoxAgression.Text)
        ListBoxPlayerPositionen.Items.Add(textBoxMentality.Text)
        ListBoxPlayerPositionen.Items.Add(textBoxGKSkill.Text)
        ' The four items go to bytes 12440 to 12443.
        For t = 0 To 3

            ListBoxPlayerPositionen.SetSelected(t, True)
            bw.BaseStream.Position = 12440 + t
            bw.Write(CByte(ListBoxPlayerPositionen.Text))
        Next
        ListBoxPlayerPositionen.Items.Clear()

        ' Indexes 0 to 5 write the same number to byte 6212. With no selection (index -1) no
        ' branch runs, and the byte copied from the file stays. Each branch also updates the raw
        ' box so that it shows what was written.
        If ComboBoxMatch.SelectedIndex = 0 Then
            TextBoxMatch.Text = "0"
            bw.BaseStream.Position = 6212
            Dim Match0 As Byte
            Match0 = CByte(TextBoxMatch.Text)
            bw.Write(Match0)
        End If
        If ComboBoxMatch.SelectedIndex = 1 Then
            TextBoxMatch.Text = "1"
            bw.BaseStream.Position = 6212
            Dim Match0 As Byte
            Match0 = CByte(TextBoxMatch.Text)
            bw.Write(Match0)
        End If
        If ComboBoxMatch.SelectedIndex = 2 Then
            TextBoxMatch.Text = "2"

            bw.BaseStream.Position = 6212
            Dim Match0 As Byte
            Match0 = CByte(TextBoxMatch.Text)
            bw.Write(Match0)
        End If
        If ComboBoxMatch.SelectedIndex = 3 Then
            TextBoxMatch.Text = "3"
            bw.BaseStream.Position = 6212
            Dim Match0 As Byte
            Match0 = CByte(TextBoxMatch.Text)
            bw.Write(Match0)
        End If
        If ComboBoxMatch.SelectedIndex = 4 Then
            TextBoxMatch.Text = "4"
            bw.BaseStream.Position = 6212
            Dim Match0 As Byte
            Match0 = CByte(TextBoxMatch.Text)
            bw.Write(Match0)
        End If
        If ComboBoxMatch.SelectedIndex = 5 Then
            TextBoxMatch.Text = "5"

            bw.BaseStream.Position = 6212
            Dim Match0 As Byte
            Match0 = CByte(TextBoxMatch.Text)
            bw.Write(Match0)
        End If
        ' Same pattern for byte 6208: index 0 to 5 writes 0 to 5, and no selection leaves the byte
        ' alone.
        If ComboBoxTime.SelectedIndex = 0 Then
            TextBoxTime.Text = "0"
            bw.BaseStream.Position = 6208
            Dim Time0 As Byte
            Time0 = CByte(TextBoxTime.Text)
            bw.Write(Time0)
        End If
        If ComboBoxTime.SelectedIndex = 1 Then
            TextBoxTime.Text = "1"

            bw.BaseStream.Position = 6208
            Dim Time0 As Byte
            Time0 = CByte(TextBoxTime.Text)
            bw.Write(Time0)
        End If
        If ComboBoxTime.SelectedIndex = 2 Then
            TextBoxTime.Text = "2"
            bw.BaseStream.Position = 6208
            Dim Time0 As Byte
            Time0 = CByte(TextBoxTime.Text)
            bw.Write(Time0)
        End If
        If ComboBoxTime.SelectedIndex = 3 Then
            TextBoxTime.Text = "3"
            bw.BaseStream.Position = 6208
            Dim Time0 As Byte
            Time0 = CByte(TextBoxTime.Text)
            bw.Write(Time0)
        End If
        If ComboBoxTime.SelectedIndex = 4 Then
            TextBoxTime.Text = "4"
            bw.BaseStream.Position = 6208
            Dim Time0 As Byte
            Time0 = CByte(TextBoxTime.Text)
            bw.Write(Time0)
        End If
        If ComboBoxTime.SelectedIndex = 5 Then
            TextBoxTime.Text = "5"
            bw.BaseStream.Position = 6208
            Dim Time0 As Byte
            Time0 = CByte(TextBoxTime.Text)
            bw.Write(Time0)
        End If
        ' The mapping is inverted here: index 0 writes 1 and index 1 writes 0 to byte 6308.
        If ComboBoxClassic.SelectedIndex = 0 Then
            TextBoxClassic.Text = "1"
            bw.BaseStream.Position = 6308
            Dim Classic0 As Byte
            Classic0 = CByte(TextBoxClassic.Text)
            bw.Write(Classic0)
        End If
        If ComboBoxClassic.SelectedIndex = 1 Then
            TextBoxClassic.Text = "0"
            bw.BaseStream.Position = 6308
            Dim Classic0 As Byte
            Classic0 = CByte(TextBoxClassic.Text)
            bw.Write(Classic0)
        End If
        ' Indexes 0 to 3 write 0 to 3 to byte 6296 unchanged.
        If ComboBoxGeld.SelectedIndex = 0 Then
            TextBoxGeld.Text = "0"
            bw.BaseStream.Position = 6296
            Dim Geld0 As Byte
            Geld0 = CByte(TextBoxGeld.Text)
            bw.Write(Geld0)
        End If
        If ComboBoxGeld.SelectedIndex = 1 Then
            TextBoxGeld.Text = "1"

            bw.BaseStream.Position = 6296
            Dim Geld0 As Byte
            Geld0 = CByte(TextBoxGeld.Text)
            bw.Write(Geld0)
        End If
        If ComboBoxGeld.SelectedIndex = 2 Then
            TextBoxGeld.Text = "2"

            bw.BaseStream.Position = 6296
            Dim Geld0 As Byte
            Geld0 = CByte(TextBoxGeld.Text)
            bw.Write(Geld0)
        End If
        If ComboBoxGeld.SelectedIndex = 3 Then
            TextBoxGeld.Text = "3"
            bw.BaseStream.Position = 6296
            Dim Geld0 As Byte
            Geld0 = CByte(TextBoxGeld.Text)

            bw.Write(Geld0)
        End If
        ' Inverted like Classic: index 0 writes 1 and index 1 writes 0 to byte 6232.
        If ComboBoxZurücksetzen.SelectedIndex = 0 Then
            TextBoxZurücksetzen.Text = "1"
            bw.BaseStream.Position = 6232
            Dim Zurücksetzen0 As Byte
            Zurücksetzen0 = CByte(TextBoxZurücksetzen.Text)
            bw.Write(Zurücksetzen0)
        End If
        If ComboBoxZurücksetzen.SelectedIndex = 1 Then
            TextBoxZurücksetzen.Text = "0"
            bw.BaseStream.Position = 6232
            Dim Zurücksetzen0 As Byte
            Zurücksetzen0 = CByte(TextBoxZurücksetzen.Text)
            bw.Write(Zurücksetzen0)
        End If
        ' The order is reversed for byte 6304: index 0 writes 2, index 1 writes 1 and index 2
        ' writes 0.
        If ComboBoxMarket.SelectedIndex = 0 Then
            TextBoxMarket.Text = "2"
            bw.BaseStream.Position = 6304
            Dim Market0 As Byte
            Market0 = CByte(TextBoxMarket.Text)
            bw.Write(Market0)
        End If
        If ComboBoxMarket.SelectedIndex = 1 Then
            TextBoxMarket.Text = "1"

            bw.BaseStream.Position = 6304
            Dim Market0 As Byte
            Market0 = CByte(TextBoxMarket.Text)
            bw.Write(Market0)

        End If
        If ComboBoxMarket.SelectedIndex = 2 Then
            TextBoxMarket.Text = "0"

            bw.BaseStream.Position = 6304
            Dim Market0 As Byte
            Market0 = CByte(TextBoxMarket.Text)
            bw.Write(Market0)

        End If

        Dim Nationality As Short
        bw.BaseStream.Position = 12384
        ' CShort rounds and throws on non-numeric text or values outside -32768 to 32767;
        ' Write(Short) stores the low byte first, matching ReadInt16 in Open, so 300 becomes 2C
        ' 01.
        Nationality = CShort(TextBoxNationalityBAL.Text)
        bw.Write(Nationality)

        ' Injury takes 128, 64 or 0 (bits 7 and 6), and frequency takes multiples of 8 up to 56
        ' (bits 3 to 5), so their sum never carries and stays at most 184. With no selection a box
        ' keeps whatever text it already held, and that text is used.
        If comboBoxInjuryTolerancy.SelectedIndex = 0 Then TextBoxInjuryBAL.Text = "128"
        If comboBoxInjuryTolerancy.SelectedIndex = 1 Then TextBoxInjuryBAL.Text = "64"
        If comboBoxInjuryTolerancy.SelectedIndex = 2 Then TextBoxInjuryBAL.Text = "0"

        If comboBoxWeakFootFreq.SelectedIndex = 0 Then TextBoxFootFreq.Text = "0"
        If comboBoxWeakFootFreq.SelectedIndex = 1 Then TextBoxFootFreq.Text = "8"
        If comboBoxWeakFootFreq.SelectedIndex = 2 Then TextBoxFootFreq.Text = "16"
        If comboBoxWeakFootFreq.SelectedIndex = 3 Then TextBoxFootFreq.Text = "24"
        If comboBoxWeakFootFreq.SelectedIndex = 4 Then TextBoxFootFreq.Text = "32"
        If comboBoxWeakFootFreq.SelectedIndex = 5 Then TextBoxFootFreq.Text = "40"
        If comboBoxWeakFootFreq.SelectedIndex = 6 Then TextBoxFootFreq.Text = "48"
        If comboBoxWeakFootFreq.SelectedIndex = 7 Then TextBoxFootFreq.Text = "56"

        bw.BaseStream.Position = 12444
        ' Injury index 1 with frequency index 3 gives 64 + 24 = 88.
        bw.Write(CByte(CInt(TextBoxInjuryBAL.Text) + CInt(TextBoxFootFreq.Text)))


        ' Condition fills bits 0 to 2 with 0 to 7 and weak-foot accuracy fills bits 3 to 5, so the
        ' sum is at most 63: condition 5 with accuracy index 5 gives 5 + 40 = 45.
        If comboBoxCondition.SelectedIndex = 0 Then TextBoxCondition.Text = "0"
        If comboBoxCondition.SelectedIndex = 1 Then TextBoxCondition.Text = "1"
        If comboBoxCondition.SelectedIndex = 2 Then TextBoxCondition.Text = "2"
        If comboBoxCondition.SelectedIndex = 3 Then TextBoxCondition.Text = "3"
        If comboBoxCondition.SelectedIndex = 4 Then TextBoxCondition.Text = "4"
        If comboBoxCondition.SelectedIndex = 5 Then TextBoxCondition.Text = "5"
        If comboBoxCondition.SelectedIndex = 6 Then TextBoxCondition.Text = "6"
        If comboBoxCondition.SelectedIndex = 7 Then TextBoxCondition.Text = "7"

        If comboBoxWeakFootAcc.SelectedIndex = 0 Then TextBoxFootAcc.Text = "0"
        If comboBoxWeakFootAcc.SelectedIndex = 1 Then TextBoxFootAcc.Text = "8"
        If comboBoxWeakFootAcc.SelectedIndex = 2 Then TextBoxFootAcc.Text = "16"
        If comboBoxWeakFootAcc.SelectedIndex = 3 Then TextBoxFootAcc.Text = "24"
        If comboBoxWeakFootAcc.SelectedIndex = 4 Then TextBoxFootAcc.Text = "32"
        If comboBoxWeakFootAcc.SelectedIndex = 5 Then TextBoxFootAcc.Text = "40"
        If comboBoxWeakFootAcc.SelectedIndex = 6 Then TextBoxFootAcc.Text = "48"
        If comboBoxWeakFootAcc.SelectedIndex = 7 Then TextBoxFootAcc.Text = "56"

        bw.BaseStream.Position = 12445
        bw.Write(CByte(CInt(TextBoxCondition.Text) + CInt(TextBoxFootAcc.Text)))
        ' Closing the writer also closes the MemoryStream, but ToArray still returns its contents
        ' after that.
        bw.Close()

        'Das Checksum File
        Dim data() As Byte = copy.ToArray()
        Dim crc As New CRC32
        Dim checksum As Integer = 0
        ' A relative path puts checksum.tmp in the process's current directory, replacing any file
        ' of that name.
        Dim fs As New FileStream("checksum.tmp", FileMode.Create)
        ' Only bytes from 384 on enter the checksum, so temp index i is data index 384 + i.
        fs.Write(data, 384, data.Length - 384)
        fs.Close()
        Dim temp() As Byte = My.Computer.FileSystem.ReadAllBytes("checksum.tmp")
        ' temp 8 to 11 are data 392 to 395, the four bytes that receive the checksum below, so the
        ' old stored value never feeds into the new one.
        For f = 8 To 11
            temp(f) = 0
        Next
        fs = New FileStream("checksum.tmp", FileMode.Open)
        ' temp has the same length as the file, so FileMode.Open overwrites every byte of it.
        fs.Write(temp, 0, temp.Length)
        fs.Close()
        Dim crcStream As New FileStream("checksum.tmp", FileMode.Open, FileAccess.Read, FileShare.Read, 8192)
        ' The checksum is whatever CRC32.GetCrc32 returns for the stream, taken as an Integer.
        checksum = crc.GetCrc32(crcStream)
        crcStream.Close()
        ' X8 always gives eight upper-case hex digits, and a negative Integer comes out in two's
        ' complement.
        Dim s As String = String.Format("{0:X8}", checksum)
        Dim s2 As String = ""
        ' recalc starts at 6 and takes 6, 4, 2 and 0 before -2 ends the loop, giving four digit
        ' pairs read from the end of the string.
        Dim recalc As Integer = Len(s) - 2
        Dim d As Integer = 392
        Do While recalc >= -1
            s2 = ""
            For f = recalc To recalc + 1
                s2 += s.Chars(f)
            Next
            recalc -= 2
            ' A checksum of &H1A2B3C4D gives "4D", "3C", "2B", "1A" into data 392 to 395, low byte
            ' first; Val("&H4D") is 77.
            data(d) = CByte(Val("&H" & s2))
            d += 1
        Loop
        ' OpenOrCreate does not truncate, but data is at least as long as the file, so every byte of
        ' the file is rewritten.
        fs = New FileStream(textBoxPfadML.Text, FileMode.OpenOrCreate)
        fs.Write(data, 0, data.Length)
        fs.Close()

        ' The temporary file is removed only on this path; an exception after it was created
        ' leaves it in place.
        My.Computer.FileSystem.DeleteFile("checksum.tmp")
        MessageBox.Show("BAL File saved...", "Done...", MessageBoxButtons.OK)
    End Sub

#End Region

#Region "Verzeichnis Autom-Limit = 0 und 99 max"

    'Positions Sperre 


    Private Sub TextBoxPOSGK_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxPOSGK.TextChanged
        ' Wenn das ausgelöste Ereignis nicht von einer Textbox stammt, beenden
        ' Die Funktion.
        If Not (TypeOf sender Is TextBox) Then
        Else
            ' Ablage der Rückgabe des Senders in der deklarierten
            ' Objektvariablen 'textBox'.
            Dim textBox As TextBox = CType(sender, TextBox)

            ' Textbox-Einstellung als Hintergrundfarbe. Das Ergebnis resetten
            ' der Hintergrundfarbe.
            textBox.BackColor = Color.White

            ' Wertteststatement, nur ganze Zahlen zulassen. Kann
            ' auch mit IsNumeric() oder einer identischen Abfrage
            ' bewerkstelligt werden.
            Try
                ' The parsed value is thrown away; the call only tests the text, so empty text,
                ' non-digits and values outside Int32 all land in Catch.
                Int32.Parse(textBox.Text)
            Catch
                ' Wenn etwas anderes geprüft werden soll als nur die
                ' ganze Zahl, die Abfrage hier ansetzen. Wenn es
                ' sich vielleicht um ein Feld handelt, das nur die 
                ' ID einer Person aufnehmen soll, dann muss der 
                ' Wertebereich bestimmt und entsprechend geprüft werden.

                ' Wenn etwas in das Feld soll, dass nicht geprüft
                ' werden kann, gibt es den Fehler hier, den man 
                ' abfangen muss. 
                ' Text leeren und Farbe neu setzen.
                textBox.Text = ""
                ' Clearing the text runs this handler again; that nested call also fails to parse
                ' the empty text and stops in Catch.
                textBox.BackColor = Color.White

                Exit Sub
            End Try
            ' Wenn das Feld komplett leer ist, nicht weitermachen
            If textBox.Text = "" Then Exit Sub

            ' "0" or "-5" becomes "1"; setting Text runs this handler again with the new value
            ' before this call goes on.
            If Int32.Parse(textBox.Text) < 1 Then textBox.Text = "1"
            ' "150" becomes "8", and the nested call for "8" ticks checkBoxPosGK before this call
            ' ticks it again. Every byte Open passes in that carries 128 is above 99, so it ends
            ' here; so do raw values 100 to 127.
            If Int32.Parse(textBox.Text) > 99 Then textBox.Text = "8"

            ' Only the exact text "8" ticks the box, whether typed or produced above, and this
            ' handler only ever sets Checked to True. Save pairs this checkbox with TextBoxPOSGK1
            ' and textBoxAttack for byte 12418.
            If TextBoxPOSGK.Text = "8" Then checkBoxPosGK.Checked = True Else Exit Sub

        End If
    End Sub
    ''' <summary>
    ''' Same rules as TextBoxPOSGK_TextChanged, ticking checkBoxPosSW, which Save pairs with
    ''' textBoxDefence for byte 12419.
    ''' </summary>
    Private Sub TextBoxPOSSW_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxPOSSW.TextChanged
        ' Wenn das ausgelöste Ereignis nicht von einer Textbox stammt, beenden
        ' Die Funktion.
        If Not (TypeOf sender Is TextBox) Then
        Else
            ' Ablage der Rückgabe des Senders in der deklarierten
            ' Objektvariablen 'textBox'.
            Dim textBox As TextBox = CType(sender, TextBox)

            ' Textbox-Einstellung als Hintergrundfarbe. Das Ergebnis resetten
            ' der Hintergrundfarbe.
            textBox.BackColor = Color.White

            ' Wertteststatement, nur ganze Zahlen zulassen. Kann
            ' auch mit IsNumeric() oder einer identischen Abfrage
            ' bewerkstelligt werden.
            Try
                Int32.Parse(textBox.Text)
            Catch
                ' Wenn etwas anderes geprüft werden soll als nur die
                ' ganze Zahl, die Abfrage hier ansetzen. Wenn es
                ' sich vielleicht um ein Feld handelt, das nur die 
                ' ID einer Person aufnehmen soll, dann muss der 
                ' Wertebereich bestimmt und entsprechend geprüft werden.

                ' Wenn etwas in das Feld soll, dass nicht geprüft
                ' werden kann, gibt es den Fehler hier, den man 
                ' abfangen muss. 
                ' Text leeren und Farbe neu setzen.
                textBox.Text = ""
                textBox.BackColor = Color.White

                Exit Sub
            End Try
            ' Wenn das Feld komplett leer ist, nicht weitermachen
            If textBox.Text = "" Then Exit Sub

            If Int32.Parse(textBox.Text) < 1 Then textBox.Text = "1"
            If Int32.Parse(textBox.Text) > 99 Then textBox.Text = "8"

            If TextBoxPOSSW.Text = "8" Then checkBoxPosSW.Checked = True Else Exit Sub

        End If
    End Sub
    ''' <summary>
    ''' Same rules as TextBoxPOSGK_TextChanged, ticking checkBoxPosCB instead.
    ''' </summary>
    Private Sub TextBoxPOSCB_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxPOSCB.TextChanged
        If Not (TypeOf sender Is TextBox) Then
        Else
            Dim textBox As TextBox = CType(sender, TextBox)
            textBox.BackColor = Color.White
            Try
                Int32.Parse(textBox.Text)
            Catch
                textBox.Text = ""
                textBox.BackColor = Color.White

                Exit Sub
            End Try
            If textBox.Text = "" Then Exit Sub

            If Int32.Parse(textBox.Text) < 1 Then textBox.Text = "1"
            If Int32.Parse(textBox.Text) > 99 Then textBox.Text = "8"

            ' Save uses checkBoxPosCB with textBoxBalance for byte 12420.
            If TextBoxPOSCB.Text = "8" Then checkBoxPosCB.Checked = True Else Exit Sub

        End If
    End Sub
    ''' <summary>
    ''' Same rules as TextBoxPOSGK_TextChanged, ticking checkBoxPosSB instead.
    ''' </summary>
    Private Sub TextBoxPOSSB_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxPOSSB.TextChanged
        If Not (TypeOf sender Is TextBox) Then
        Else
            Dim textBox As TextBox = CType(sender, TextBox)
            textBox.BackColor = Color.White
            Try
                Int32.Parse(textBox.Text)
            Catch
                textBox.Text = ""
                textBox.BackColor = Color.White

                Exit Sub
            End Try
            If textBox.Text = "" Then Exit Sub

            If Int32.Parse(textBox.Text) < 1 Then textBox.Text = "1"
            If Int32.Parse(textBox.Text) > 99 Then textBox.Text = "8"

            ' Save uses checkBoxPosSB with textBoxStamina for byte 12421.
            If TextBoxPOSSB.Text = "8" Then checkBoxPosSB.Checked = True Else Exit Sub

        End If
    End Sub
    ''' <summary>
    ''' Same rules as TextBoxPOSGK_TextChanged, ticking checkBoxPosWB instead.
    ''' </summary>
    Private Sub TextBoxPOSWB_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxPOSWB.TextChanged
        If Not (TypeOf sender Is TextBox) Then
        Else
            Dim textBox As TextBox = CType(sender, TextBox)
            textBox.BackColor = Color.White
            Try
                Int32.Parse(textBox.Text)
            Catch
                textBox.Text = ""
                textBox.BackColor = Color.White

                Exit Sub
            End Try
            If textBox.Text = "" Then Exit Sub

            If Int32.Parse(textBox.Text) < 1 Then textBox.Text = "1"
            If Int32.Parse(textBox.Text) > 99 Then textBox.Text = "8"

            ' Save uses checkBoxPosWB with textBoxSpeed for byte 12422.
            If TextBoxPOSWB.Text = "8" Then checkBoxPosWB.Checked = True Else Exit Sub

        End If
    End Sub
    ''' <summary>
    ''' Same rules as TextBoxPOSGK_TextChanged, ticking checkBoxPosDM instead.
    ''' </summary>
    Private Sub TextBoxPOSDMF_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxPOSDMF.TextChanged
        If Not (TypeOf sender Is TextBox) Then
        Else
            Dim textBox As TextBox = CType(sender, TextBox)
            textBox.BackColor = Color.White
            Try
                Int32.Parse(textBox.Text)
            Catch
                textBox.Text = ""
                textBox.BackColor = Color.White

                Exit Sub
            End Try
            If textBox.Text = "" Then Exit Sub

            If Int32.Parse(textBox.Text) < 1 Then textBox.Text = "1"
            If Int32.Parse(textBox.Text) > 99 Then textBox.Text = "8"

            ' Save uses checkBoxPosDM with textBoxAcc for byte 12423.
            If TextBoxPOSDMF.Text = "8" Then checkBoxPosDM.Checked = True Else Exit Sub

        End If
    End Sub
    ''' <summary>
    ''' Same rules as TextBoxPOSGK_TextChanged, ticking checkBoxPosCM instead.
    ''' </summary>
    Private Sub TextBoxPOSCMF_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxPOSCMF.TextChanged
        If Not (TypeOf sender Is TextBox) Then
        Else
            Dim textBox As TextBox = CType(sender, TextBox)
            textBox.BackColor = Color.White
            Try
                Int32.Parse(textBox.Text)
            Catch
                textBox.Text = ""
                textBox.BackColor = Color.White

                Exit Sub
            End Try
            If textBox.Text = "" Then Exit Sub

            If Int32.Parse(textBox.Text) < 1 Then textBox.Text = "1"
            If Int32.Parse(textBox.Text) > 99 Then textBox.Text = "8"

            ' Save uses checkBoxPosCM with textBoxResponse for byte 12424.
            If TextBoxPOSCMF.Text = "8" Then checkBoxPosCM.Checked = True Else Exit Sub

        End If
    End Sub
    ''' <summary>
    ''' Same rules as TextBoxPOSGK_TextChanged, ticking checkBoxPosSM instead.
    ''' </summary>
    Private Sub TextBoxPOSSMF_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxPOSSMF.TextChanged
        If Not (TypeOf sender Is TextBox) Then
        Else
            Dim textBox As TextBox = CType(sender, TextBox)
            textBox.BackColor = Color.White
            Try
                Int32.Parse(textBox.Text)
            Catch
                textBox.Text = ""
                textBox.BackColor = Color.White

                Exit Sub
            End Try
            If textBox.Text = "" Then Exit Sub

            If Int32.Parse(textBox.Text) < 1 Then textBox.Text = "1"
            If Int32.Parse(textBox.Text) > 99 Then textBox.Text = "8"

            ' Save uses checkBoxPosSM with textBoxAgility for byte 12425.
            If TextBoxPOSSMF.Text = "8" Then checkBoxPosSM.Checked = True Else Exit Sub

        End If
    End Sub
    ''' <summary>
    ''' Same rules as TextBoxPOSGK_TextChanged, ticking checkBoxPosAM instead.
    ''' </summary>
    Private Sub TextBoxPOSAMF_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxPOSAMF.TextChanged
        If Not (TypeOf sender Is TextBox) Then
        Else
            Dim textBox As TextBox = CType(sender, TextBox)
            textBox.BackColor = Color.White
            Try
                Int32.Parse(textBox.Text)
            Catch
                textBox.Text = ""
                textBox.BackColor = Color.White

                Exit Sub
            End Try
            If textBox.Text = "" Then Exit Sub

            If Int32.Parse(textBox.Text) < 1 Then textBox.Text = "1"
            If Int32.Parse(textBox.Text) > 99 Then textBox.Text = "8"

            ' Save uses checkBoxPosAM with textBoxDribleAcc for byte 12426.
            If TextBoxPOSAMF.Text = "8" Then checkBoxPosAM.Checked = True Else Exit Sub

        End If
    End Sub
    ''' <summary>
    ''' Same rules as TextBoxPOSGK_TextChanged, ticking checkBoxPosWF instead.
    ''' </summary>
    Private Sub TextBoxPOSWF_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxPOSWF.TextChanged
        If Not (TypeOf sender Is TextBox) Then
        Else
            Dim textBox As TextBox = CType(sender, TextBox)
            textBox.BackColor = Color.White
            Try
                Int32.Parse(textBox.Text)
            Catch
                textBox.Text = ""
                textBox.BackColor = Color.White

                Exit Sub
            End Try
            If textBox.Text = "" Then Exit Sub

            If Int32.Parse(textBox.Text) < 1 Then textBox.Text = "1"
            If Int32.Parse(textBox.Text) > 99 Then textBox.Text = "8"

            ' Save uses checkBoxPosWF with textBoxDribleSpd for byte 12427.
            If TextBoxPOSWF.Text = "8" Then checkBoxPosWF.Checked = True Else Exit Sub

        End If
    End Sub
    ''' <summary>
    ''' Same rules as TextBoxPOSGK_TextChanged, ticking checkBoxPosSS instead.
    ''' </summary>
    Private Sub TextBoxPOSSS_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxPOSSS.TextChanged
        If Not (TypeOf sender Is TextBox) Then
        Else
            Dim textBox As TextBox = CType(sender, TextBox)
            textBox.BackColor = Color.White
            Try
                Int32.Parse(textBox.Text)
            Catch
                textBox.Text = ""
                textBox.BackColor = Color.White

                Exit Sub
            End Try
            If textBox.Text = "" Then Exit Sub

            If Int32.Parse(textBox.Text) < 1 Then textBox.Text = "1"
            If Int32.Parse(textBox.Text) > 99 Then textBox.Text = "8"

            ' Save uses checkBoxPosSS with textBoxShortPassAcc for byte 12428.
            If TextBoxPOSSS.Text = "8" Then checkBoxPosSS.Checked = True Else Exit Sub

        End If
    End Sub
    ''' <summary>
    ''' Same rules as TextBoxPOSGK_TextChanged, ticking checkBoxPosCF instead.
    ''' </summary>
    Private Sub TextBoxPOSCF_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxPOSCF.TextChanged
        If Not (TypeOf sender Is TextBox) Then
        Else
            Dim textBox As TextBox = CType(sender, TextBox)
            textBox.BackColor = Color.White
            Try
                Int32.Parse(textBox.Text)
            Catch
                textBox.Text = ""
                textBox.BackColor = Color.White

                Exit Sub
            End Try
            If textBox.Text = "" Then Exit Sub

            If Int32.Parse(textBox.Text) < 1 Then textBox.Text = "1"
            If Int32.Parse(textBox.Text) > 99 Then textBox.Text = "8"

            ' Save uses checkBoxPosCF with textBoxShortPassSpd for byte 12429, the last of the
            ' twelve position bytes.
            If TextBoxPOSCF.Text = "8" Then checkBoxPosCF.Checked = True Else Exit Sub

        End If
    End Sub

#End Region
#End Region

#Region "Stadien Listing"

#End Region

End Class
