''' <summary>
''' Drives the form's ability, position and save handling through the Driver and checks the results
''' both in the controls and in the written file. The first two tests type into boxes and read back
''' what the form's handlers made of the text. The third opens an all-zero save file, edits it,
''' tries to save twice and then inspects bytes at fixed offsets and the checksum. Each test body
''' runs inside Driver.Run, so a failed assertion reaches xUnit as a single XunitException after the
''' form is disposed.
''' </summary>
Public Class EditAndSaveTests
    <Fact>
    Public Sub AbilityBoxes_ClearLettersRaiseZeroCapAt99AndColourByBand()
        Driver.Run(
            Sub(d)
                ' Each box runs a handler of its own in BaL.AbilityBoxes.vb or BaL.BoxesAndMenu.vb;
                ' textBoxAttack runs textBoxAgility's.
                For Each name In {"textBoxAttack", "textBoxDribleAcc", "textBoxDribleSpd", "textBoxShortPassAcc", "textBoxShortPassSpd", "textBoxLongPassAcc", "textBoxLongPassSpd", "textBoxShotAcc", "textBoxShotPwr", "textBoxShotTech", "textBoxFKAcc", "textBoxSwerveCurving", "textBoxHeading", "textBoxJump", "textBoxTechnique", "textBoxAgression", "textBoxMentality", "textBoxGKSkill"}
                    Dim box As TextBox = d.Ctl(Of TextBox)(name)
                    box.Text = "abc"
                    Assert.Equal("", box.Text)
                    ' Values are clamped into 1..99, so zero rises to 1 and anything above 99
                    ' falls to 99.
                    box.Text = "0"
                    Assert.Equal("1", box.Text)
                    box.Text = "150"
                    Assert.Equal("99", box.Text)
                    ' A number near the Int32 limit must still cap to 99 rather than make the
                    ' handler fail.
                    box.Text = "2000000000"
                    Assert.Equal("99", box.Text)
                    ' The background colour marks a band: 85 gives yellow, 96 red and 50 white;
                    ' the exact band edges are not pinned here.
                    box.Text = "85"
                    Assert.Equal(Color.Yellow, box.BackColor)
                    box.Text = "96"
                    Assert.Equal(Color.Red, box.BackColor)
                    box.Text = "50"
                    Assert.Equal(Color.White, box.BackColor)
                Next
                ' Team work has a different cap: 150 comes back as 8, not 99.
                Dim teamWork As TextBox = d.Ctl(Of TextBox)("textBoxTeamWork")
                teamWork.Text = "150"
                Assert.Equal("8", teamWork.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Positions_CodeShowsItsLabelAndAFlagTicksItsPosition()
        Driver.Run(
            Sub(d)
                Dim label As ComboBox = d.Ctl(Of ComboBox)("comboBoxRegPosition")
                ' Both 48 and 50 show CB, so several codes share one label.
                d.Ctl(Of TextBox)("TextBoxPOSregBAL").Text = "48"
                Assert.Equal("CB", label.Text)
                d.Ctl(Of TextBox)("TextBoxPOSregBAL").Text = "50"
                Assert.Equal("CB", label.Text)

                Dim flag As TextBox = d.Ctl(Of TextBox)("TextBoxPOSCF")
                ' A flag box also caps at 8, and setting it ticks the matching check box.
                flag.Text = "200"
                Assert.Equal("8", flag.Text)
                Assert.True(d.Ctl(Of CheckBox)("checkBoxPosCF").Checked)
                ' Ticking a position check box moves the position label to that position.
                d.Ctl(Of CheckBox)("checkBoxPosWB").Checked = True
                Assert.Equal("WB", label.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub MenuSave_WritesTheEditsAndTheChecksum()
        ' No offset pairs are given, so every byte of the save file starts as zero.
        Dim path As String = Driver.NewSaveFile()
        Driver.Run(
            Sub(d)
                ' The Driver's timer types this path into the file dialog that the Open click
                ' brings up.
                d.FileName = path
                d.Click("OpenToolStripMenuItem")
                d.Ctl(Of TextBox)("textBoxPlayerName").Text = "Neu Spieler"
                d.Ctl(Of TextBox)("textBoxDefence").Text = "70"
                d.Ctl(Of TextBox)("textBoxDribleSpd").Text = "80"
                d.Ctl(Of CheckBox)("checkBoxPosWF").Checked = True
                d.Ctl(Of ComboBox)("ComboBoxMatch").SelectedIndex = 4
                d.Ctl(Of ComboBox)("ComboBoxClassic").SelectedIndex = 0
                d.Ctl(Of ComboBox)("ComboBoxMarket").SelectedIndex = 0
                d.Ctl(Of TextBox)("TextBoxNationalityBAL").Text = "300"
                d.Ctl(Of ComboBox)("comboBoxInjuryTolerancy").SelectedIndex = 1
                d.Ctl(Of ComboBox)("comboBoxWeakFootFreq").SelectedIndex = 3
                d.Ctl(Of ComboBox)("comboBoxCondition").SelectedIndex = 5
                d.Ctl(Of ComboBox)("comboBoxWeakFootAcc").SelectedIndex = 2
                ' An empty ability box stops the save before the file is touched; the next save
                ' writes every byte at its own offset.
                Dim opened() As Byte = IO.File.ReadAllBytes(path)
                d.Ctl(Of TextBox)("textBoxAttack").Text = ""
                Assert.ThrowsAny(Of Exception)(Sub() d.Click("SaveToolStripMenuItem"))
                Assert.Equal(opened, IO.File.ReadAllBytes(path))
                d.Ctl(Of TextBox)("textBoxAttack").Text = "1"
                d.Click("SaveToolStripMenuItem")
                ' Only the second save reaches the success message box; the failed one shows none.
                Assert.Equal({"BAL File saved..."}, d.Messages)
            End Sub)

        Dim data() As Byte = IO.File.ReadAllBytes(path)
        Dim text = Function(offset As Integer, length As Integer) System.Text.Encoding.ASCII.GetString(data, offset, length)
        ' The edited name lands null-terminated at five places in the file.
        For Each offset In {277, 1804000, 1804046, 1847048, 1847094}
            Assert.Equal("Neu Spieler" & ChrW(0), text(offset, 12))
        Next
        For Each offset In {1804091, 1847139}
            ' Two more copies are upper case and preceded by a length byte of 11.
            Assert.Equal(11, data(offset))
            Assert.Equal("NEU SPIELER", text(offset + 1, 11))
        Next
        ' GK and SW are not ticked, WF is: only the WF byte (12427) carries 128.
        Assert.Equal({1, 70, 128 + 80}, {data(12418), data(12419), data(12427)})
        ' The values equal the selected indices 4, 1 and 2 of the match, injury tolerancy and
        ' weak-foot accuracy boxes.
        Assert.Equal({4, 1, 2}, {data(6212), data(6308), data(6304)})
        ' Nationality 300 does not fit in one byte, so it is read back as a 16-bit value from two
        ' bytes.
        Assert.Equal(300, BitConverter.ToInt16(data, 12384))
        Assert.Equal({88, 21}, {data(12444), data(12445)})

        Dim stored(3) As Byte
        Array.Copy(data, 392, stored, 0, 4)
        ' The checksum field at 392..395 is zeroed before hashing, because the stored value was
        ' computed with that field blank.
        Array.Clear(data, 392, 4)
        ' An upper bound of Length-385 gives Length-384 elements, so covered spans offset 384 to
        ' the end of the file.
        Dim covered(data.Length - 385) As Byte
        Array.Copy(data, 384, covered, 0, covered.Length)
        ' Crc32.Hash returns the checksum as bytes, which are compared directly with the four
        ' stored bytes.
        Assert.Equal(System.IO.Hashing.Crc32.Hash(covered), stored)
        ' The save must leave no temporary checksum file in the working directory.
        Assert.False(IO.File.Exists("checksum.tmp"))
        IO.File.Delete(path)
    End Sub
End Class
