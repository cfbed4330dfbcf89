Imports System.Windows.Forms
Imports Xunit
Imports WindowsApplication1

''' <summary>
''' The start, run whole: a timer plays the user, who picks a file in the search dialog, then closes it without a pick.
''' </summary>
Public Class ProgramTests

    <Fact>
    Public Sub PickedFileFillsTheSheetUntilCancel()
        Dim root As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(root)
        IO.File.WriteAllLines(IO.Path.Combine(root, "two.ques"), {"first", "second"})
        Module1.Log = root & "\"
        ' Two lines in the file leave the sixteenth box padded empty, overwriting this value.
        Module1.rText16 = "left from before"
        Dim searches As Integer = 0
        Using user As New Timer With {.Interval = 200}
            AddHandler user.Tick,
                Sub()
                    ' Ticks also fire while the sheet is shown or between dialogs, so only a
                    ' visible search dialog counts as a turn.
                    Dim search As Form3 = Application.OpenForms.OfType(Of Form3)().FirstOrDefault()
                    If search Is Nothing OrElse Not search.Visible Then Return
                    searches += 1
                    If searches = 1 Then
                        search.Button3.PerformClick()
                        search.ListBox1.SelectedIndex = 0
                        search.Button4.PerformClick()
                    ElseIf searches = 2 Then
                        search.Close()
                    Else
                        search.Button2.PerformClick()
                    End If
                End Sub
            user.Start()
            Program.Main()
        End Using
        ' Exactly two searches prove that a close without a pick ended the loop.
        Assert.Equal(2, searches)
        Assert.Equal("first", Module1.rText1)
        Assert.Equal("second", Module1.rText2)
        Assert.True(String.IsNullOrEmpty(Module1.rText16))
        IO.Directory.Delete(root, True)
    End Sub

End Class
