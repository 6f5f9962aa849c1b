Imports System.Reflection

''' <summary>
''' Runs the program's form as the program starts it (a new BaL, shown) on a thread of its own,
''' and answers its dialogs as a user does: a WinForms Timer finds the file dialog among
''' Application.OpenForms, types FileName into its file name box and presses Open (or Cancel when
''' FileName is Nothing), and reads and closes each message box.
''' </summary>
Friend NotInheritable Class Driver
    Implements IDisposable

    Public ReadOnly Form As New BaL.BaL()
    Public FileName As String
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answerTimer As New Timer With {.Interval = 100}

    Public Shared Sub Run(ByVal test As Action(Of Driver))
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    Using driver As New Driver()
                        test(driver)
                    End Using
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Xunit.Sdk.XunitException(failure.ToString())
    End Sub

    Private Sub New()
        AddHandler answerTimer.Tick, AddressOf AnswerDialogs
        answerTimer.Start()
        Form.Show()
    End Sub

    ''' <summary>A control or menu item of the form, by the name of its field.</summary>
    Public Function Ctl(Of T)(ByVal name As String) As T
        Return CType(GetType(BaL.BaL).GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Form), T)
    End Function

    Public Sub Click(ByVal menuItem As String)
        Ctl(Of ToolStripMenuItem)(menuItem).PerformClick()
    End Sub

    ''' <summary>
    ''' Writes a save file as long as the Save menu needs (it writes up to offset 1847160): zeros
    ''' but for the given pairs of offset and byte.
    ''' </summary>
    Public Shared Function NewSaveFile(ParamArray offsetsAndBytes() As Integer) As String
        Dim data(1847199) As Byte
        For i = 0 To offsetsAndBytes.Length - 1 Step 2
            data(offsetsAndBytes(i)) = CByte(offsetsAndBytes(i + 1))
        Next
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(path, data)
        Return path
    End Function

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If dialog Is Form Then Continue For
            ' Mono draws a message box's text itself and keeps it in this field.
            Dim text As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(dialog)))
                dialog.Close()
            ElseIf FileName Is Nothing Then
                dialog.CancelButton.PerformClick()
            Else
                dialog.Controls.OfType(Of ComboBox)().First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = FileName
                dialog.AcceptButton.PerformClick()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        answerTimer.Dispose()
        Form.Dispose()
    End Sub
End Class
